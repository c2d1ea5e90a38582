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
    '''     Structure 4d coordinates
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <Serializable()> _
    Public Class Vectrix
        Implements IVectrix
        ''' <summary>
        '''     x coordinate
        ''' <remarks>Usually used as x-coordinate</remarks>
        ''' </summary>
        Private m_X As Double
        ''' <summary>
        '''     y coordinate
        ''' <remarks>Usually used as y-coordinate</remarks>
        ''' </summary>
        Private m_Y As Double
        ''' <summary>
        '''     z coordinate
        ''' <remarks>Usually depth-coordinate or height</remarks>
        ''' </summary>
        Private m_Z As Double
        ''' <summary>
        '''     s 3d coordinate  (not sure what this really does though)
        ''' <remarks>Not sure what it does yet</remarks>
        ''' </summary>
        Private m_s As Double
        ''' <summary>
        '''     x coordinate
        ''' <remarks>Usually used as x-coordinate</remarks>
        ''' </summary>
        Public Property X As Double Implements IVectrix.X
            Get
                Return m_X
            End Get
            Set(ByVal value As Double)
                m_X = value
            End Set
        End Property
        ''' <summary>
        '''     y coordinate
        ''' <remarks>Usually used as y-coordinate</remarks>
        ''' </summary>
        Public Property Y As Double Implements IVectrix.Y
            Get
                Return m_Y
            End Get
            Set(ByVal value As Double)
                m_Y = value
            End Set
        End Property
        ''' <summary>
        '''     z coordinate
        ''' <remarks>Usually 'Depth'-coordinate or 'height'</remarks>
        ''' </summary>
        Public Property Z As Double Implements IVectrix.Z
            Get
                Return m_Z
            End Get
            Set(ByVal value As Double)
                m_Z = value
            End Set
        End Property

        ''' <summary>
        ''' s is the fourth component. Matrix.ToString writes it last in each row, and
        ''' Matrix.FromString reads it from the fourth field.
        ''' </summary>
        Public Property s As Double Implements IVectrix.s
            Get
                Return m_s
            End Get
            Set(ByVal value As Double)
                m_s = value
            End Set
        End Property

        ''' <summary>
        '''     Constructor for the 4d Vector structure
        ''' </summary>
        ''' <remarks>If no values were specified, it will default to zero </remarks>
        Public Sub New(Optional ByVal x As Double = 0.0, Optional ByVal y As Double = 0.0, Optional ByVal z As Double = 0.0, Optional ByVal s As Double = 0.0)
            ' All four components default to 0, including s. This differs from Matrix, whose
            ' default rows set one component to 1, for example row d is (0, 0, 0, 1).
            m_X = x
            m_Y = y
            m_Z = z
            m_s = s
        End Sub

    End Class

End Namespace
