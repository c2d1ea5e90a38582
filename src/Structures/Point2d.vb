Option Explicit On
Option Strict On
#Region "imports" 
Imports System.Drawing
#End Region

Namespace Structures
    ''' <summary>
    '''     Structure for representing simple 2d points/coordinates
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <Serializable()> _
    Public Class Point2d

        ''' <summary>
        '''     x is coordinate in a certain system
        ''' <remarks>In sketches internally in VelociraptorCAD this is not used</remarks>
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Private m_x As Double
        ''' <summary>
        '''     y is coordinate in a certain system
        ''' <remarks>In sketches internally in VelociraptorCAD this is not used</remarks>
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Private m_y As Double

        ''' <summary>
        '''     x is coordinate in a certain system
        ''' <remarks>In sketches internally in VelociraptorCAD this is not used</remarks>
        ''' </summary>
        Public Property x As Double
            Get
                ' Unlike the other structures here, Point2d implements no interface, so it cannot
                ' be passed where the interface types are expected.
                Return Me.m_x
            End Get
            Set(ByVal value As Double)
                Me.m_x = value
            End Set
        End Property
        ''' <summary>
        '''     y is coordinate in a certain system
        ''' <remarks>In sketches internally in VelociraptorCAD this is not used</remarks>
        ''' </summary>
        Public Property y As Double
            Get
                Return Me.m_y
            End Get
            Set(ByVal value As Double)
                Me.m_y = value
            End Set
        End Property


        ''' <summary>
        '''     Constructor for the Point2d structure
        ''' </summary>
        ''' <remarks>If no values were specified, it will default to zeroes (0,0)</remarks>
        Public Sub New()
            ' This is the only constructor. Coordinates must be set through x and y after
            ' construction, and a new point starts at (0, 0).
            Me.m_x = 0.0
            Me.m_y = 0.0
        End Sub
    End Class

End Namespace
