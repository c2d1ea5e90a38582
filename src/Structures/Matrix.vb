Option Explicit On
Option Strict On
#Region "imports" 
Imports System.Drawing
Imports System.Type
Imports System
Imports System.Math
Imports VOBJLibInterfaces
#End Region
Namespace Structures

    ''' <summary>
    '''     Structure for representing a 4x4 matrix
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <Serializable(), CLSCompliant(False)> _
    Public Class Matrix
        Implements IMatrix
        ''' <summary>
        '''     Vector a
        ''' <remarks>Row 1 or Column 1. Depends on the type of matrix (Column pr Row major )</remarks>
        ''' </summary>
        Private m_a As Vectrix
        ''' <summary>
        '''     Vector b
        ''' <remarks>Row 2 or Column 2. Depends on the type of matrix (Column pr Row major )</remarks>
        ''' </summary>
        Private m_b As Vectrix
        ''' <summary>
        '''     Vector c
        ''' <remarks>Row 3 or Column 3. Depends on the type of matrix (Column pr Row major )</remarks>
        ''' </summary>
        Private m_c As Vectrix
        ''' <summary>
        '''     Vector d
        ''' <remarks>Row 4 or Column 4. Depends on the type of matrix (Column pr Row major )</remarks>
        ''' </summary>
        Private m_d As Vectrix
        ''' <summary>
        '''     Vector a
        ''' <remarks>Row 1 or Column 1. Depends on the type of matrix (Column pr Row major )</remarks>
        ''' </summary>
        Public Property a As IVectrix Implements IMatrix.a
            Get
                Return Me.m_a
            End Get
            Set(ByVal value As IVectrix)
                ' Any IVectrix that is not a Vectrix makes this cast throw InvalidCastException,
                ' so rows must be Vectrix instances.
                Me.m_a = CType(value, Vectrix)
            End Set
        End Property
        ''' <summary>
        '''     Vector b
        ''' <remarks>Row 2 or Column 2. Depends on the type of matrix (Column pr Row major )</remarks>
        ''' </summary>
        Public Property b As IVectrix Implements IMatrix.b
            Get
                Return Me.m_b
            End Get
            Set(ByVal value As IVectrix)
                Me.m_b = CType(value, Vectrix)
            End Set
        End Property
        ''' <summary>
        '''     Vector c
        ''' <remarks>Row 3 or Column 3. Depends on the type of matrix (Column pr Row major )</remarks>
        ''' </summary>
        Public Property c As IVectrix Implements IMatrix.c
            Get
                Return Me.m_c
            End Get
            Set(ByVal value As IVectrix)
                Me.m_c = CType(value, Vectrix)
            End Set
        End Property
        ''' <summary>
        '''     Vector d
        ''' <remarks>Row 4 or Column 4. Depends on the type of matrix (Column pr Row major )</remarks>
        ''' </summary>
        Public Property d As IVectrix Implements IMatrix.d
            Get
                Return Me.m_d
            End Get
            Set(ByVal value As IVectrix)
                Me.m_d = CType(value, Vectrix)
            End Set
        End Property

        ''' <summary>
        '''     Constructor for the Matrix structure
        ''' </summary>
        ''' <remarks>If no values were specified, it will default to the identity matrix</remarks>
        Public Sub New(Optional ByVal a As Vectrix = Nothing, Optional ByVal b As Vectrix = Nothing, Optional ByVal c As Vectrix = Nothing, Optional ByVal d As Vectrix = Nothing)
            ' Each row falls back to its own identity row, so passing only a keeps b, c and d as
            ' identity rows and yields a valid matrix.
            Me.m_a = If(a IsNot Nothing, a, New Vectrix(1.0, 0.0, 0.0, 0.0))
            Me.m_b = If(b IsNot Nothing, b, New Vectrix(0.0, 1.0, 0.0, 0.0))
            Me.m_c = If(c IsNot Nothing, c, New Vectrix(0.0, 0.0, 1.0, 0.0))
            Me.m_d = If(d IsNot Nothing, d, New Vectrix(0.0, 0.0, 0.0, 1.0))
        End Sub

        ''' <summary>
        ''' Each row is written as four space-led numbers in the order X Y Z s, with rows separated
        ''' by commas. For the identity matrix this gives " 1 0 0 0, 0 1 0 0, 0 0 1 0, 0 0 0 1".
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim returnStr As String = ""
            returnStr &= " " & Me.m_a.X.ToString & " " & Me.m_a.Y.ToString & " " & Me.m_a.Z.ToString & " " & Me.m_a.s.ToString & ","
            returnStr &= " " & Me.m_b.X.ToString & " " & Me.m_b.Y.ToString & " " & Me.m_b.Z.ToString & " " & Me.m_b.s.ToString & ","
            returnStr &= " " & Me.m_c.X.ToString & " " & Me.m_c.Y.ToString & " " & Me.m_c.Z.ToString & " " & Me.m_c.s.ToString & ","
            returnStr &= " " & Me.m_d.X.ToString & " " & Me.m_d.Y.ToString & " " & Me.m_d.Z.ToString & " " & Me.m_d.s.ToString
            Return returnStr
        End Function

        ''' <summary>
        ''' Fields are read at indexes 0 to 3 of a single-space split of each row. Rows are separated
        ''' by a comma, or by a comma and a space as ToString writes them, and a leading space is
        ''' dropped, so "1 0 0 0,0 1 0 0,0 0 1 0,0 0 0 1" and ToString's text both read back. Tokens
        ''' after the fourth are ignored.
        ''' </summary>
        Public Sub FromString(ByVal str As String)
            Dim splitstr() As String
            splitstr = Split(Replace(Trim(str), ", ", ","), ",", , CompareMethod.Text)
            ' Input that does not have exactly four comma-separated rows leaves the matrix
            ' unchanged.
            If splitstr.Length = 4 Then
                ' Values are parsed as Single in the current culture and then widened to Double,
                ' so precision beyond Single is lost. Text that does not parse throws, and rows
                ' assigned before the failing row are already replaced.
                Me.m_a = New Vectrix(CType(Split(splitstr(0), " ", , CompareMethod.Text)(0), Single), _
                                            CType(Split(splitstr(0), " ", , CompareMethod.Text)(1), Single), _
                                            CType(Split(splitstr(0), " ", , CompareMethod.Text)(2), Single), _
                                            CType(Split(splitstr(0), " ", , CompareMethod.Text)(3), Single))
                Me.m_b = New Vectrix(CType(Split(splitstr(1), " ", , CompareMethod.Text)(0), Single), _
                                            CType(Split(splitstr(1), " ", , CompareMethod.Text)(1), Single), _
                                            CType(Split(splitstr(1), " ", , CompareMethod.Text)(2), Single), _
                                            CType(Split(splitstr(1), " ", , CompareMethod.Text)(3), Single))
                Me.m_c = New Vectrix(CType(Split(splitstr(2), " ", , CompareMethod.Text)(0), Single), _
                                            CType(Split(splitstr(2), " ", , CompareMethod.Text)(1), Single), _
                                            CType(Split(splitstr(2), " ", , CompareMethod.Text)(2), Single), _
                                            CType(Split(splitstr(2), " ", , CompareMethod.Text)(3), Single))
                Me.m_d = New Vectrix(CType(Split(splitstr(3), " ", , CompareMethod.Text)(0), Single), _
                                            CType(Split(splitstr(3), " ", , CompareMethod.Text)(1), Single), _
                                            CType(Split(splitstr(3), " ", , CompareMethod.Text)(2), Single), _
                                            CType(Split(splitstr(3), " ", , CompareMethod.Text)(3), Single))
            End If
        End Sub



    End Class

End Namespace
