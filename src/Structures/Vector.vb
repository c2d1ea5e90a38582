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
    '''     Structure 3d coordinates
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <Serializable()> _
    Public Class Vector
        Implements IVector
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
        '''     x coordinate
        ''' <remarks>Usually used as x-coordinate</remarks>
        ''' </summary>
        Public Property X As Double Implements IVector.X
            Get
                Return m_X
            End Get
            Set(ByVal value As Double)
                ' Stored as given with no validation.
                m_X = value
            End Set
        End Property
        ''' <summary>
        '''     y coordinate
        ''' <remarks>Usually used as y-coordinate</remarks>
        ''' </summary>
        Public Property Y As Double Implements IVector.Y
            Get
                Return m_Y
            End Get
            Set(ByVal value As Double)
                m_Y = value
            End Set
        End Property
        ''' <summary>
        '''     z coordinate
        ''' <remarks>Usually depth-coordinate or height</remarks>
        ''' </summary>
        Public Property Z As Double Implements IVector.Z
            Get
                Return m_Z
            End Get
            Set(ByVal value As Double)
                m_Z = value
            End Set
        End Property
     
        ''' <summary>
        '''     Constructor for the 3d Vector structure
        ''' </summary>
        ''' <remarks>If no values were specified, it will default to (0,0,0)</remarks>
        Public Sub New(Optional ByVal x As Double = 0.0, Optional ByVal y As Double = 0.0, Optional ByVal z As Double = 0.0)
            ' All components default to 0, so New Vector() is the origin and New Vector(5) is (5,
            ' 0, 0).
            m_X = x
            m_Y = y
            m_Z = z
        End Sub

      
    End Class

End Namespace
