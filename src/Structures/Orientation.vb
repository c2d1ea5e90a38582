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
    '''     Structure for orientation (roll, pitch and yaw)
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <Serializable()> _
    Public Class Orientation
        Implements IOrientation
        ''' <summary>
        '''     Roll 
        ''' </summary>
        Private m_Roll As Double
        ''' <summary>
        '''     Pitch 
        ''' <remarks></remarks>
        ''' </summary>
        Private m_Pitch As Double
        ''' <summary>
        '''    Yaw 
        ''' <remarks></remarks>
        ''' </summary>
        Private m_Yaw As Double
     
        ''' <summary>
        '''     Roll 
        ''' </summary>
        Public Property Roll As Double Implements IOrientation.Roll
            Get
                Return m_Roll
            End Get
            Set(ByVal value As Double)
                ' The angle is stored as given: no unit conversion, wrapping or range check is
                ' applied.
                m_Roll = value
            End Set
        End Property
        ''' <summary>
        '''     Pitch 
        ''' <remarks></remarks>
        ''' </summary>
        Public Property Pitch As Double Implements IOrientation.Pitch
            Get
                Return m_Pitch
            End Get
            Set(ByVal value As Double)
                m_Pitch = value
            End Set
        End Property
        ''' <summary>
        '''    Yaw 
        ''' <remarks></remarks>
        ''' </summary>
        Public Property Yaw As Double Implements IOrientation.Yaw
            Get
                Return m_Yaw
            End Get
            Set(ByVal value As Double)
                m_Yaw = value
            End Set
        End Property
    
        ''' <summary>
        '''     Constructor for the Orientation structure
        ''' </summary>
        ''' <remarks>If no values were specified, it will default to zero </remarks>
        Public Sub New(Optional ByVal Roll As Double = 0.0, Optional ByVal Pitch As Double = 0.0, Optional ByVal Yaw As Double = 0.0)
            ' Every argument is optional, so New Orientation() gives (0, 0, 0). Values are taken
            ' as given, and NaN or values outside any angular range are accepted.
            m_Roll = Roll
            m_Pitch = Pitch
            m_Yaw = Yaw
        End Sub


    End Class

End Namespace
