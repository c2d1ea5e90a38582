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
    '''     Structure for storing and representing Color info (R,G and B values can be combined)
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <Serializable()> _
    Public Class RGB
        Implements IRGB
        ''' <summary>
        '''     Sets and Gets the Red Color Channel
        ''' <remarks> byte value (0-255) </remarks>
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Private m_R As Integer
        ''' <summary>
        '''     Sets and Gets the Green Color Channel
        ''' <remarks> byte value (0-255) </remarks>
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Private m_G As Integer
        ''' <summary>
        '''      Sets and Gets the Blue Color Channel
        ''' <remarks> byte value (0-255) </remarks>
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Private m_B As Integer
        ''' <summary>
        '''     Sets and Gets the Red Color Channel
        ''' <remarks> byte value (0-255) </remarks>
        ''' </summary>
        Public Property R As Integer Implements IRGB.R
            Get
                Return Me.m_R
            End Get
            Set(ByVal value As Integer)
                ' Values outside 0-255 are stored unchanged. The field is an Integer, so nothing
                ' here enforces the byte range.
                Me.m_R = value
            End Set
        End Property
        ''' <summary>
        '''     Sets and Gets the Green Color Channel
        ''' <remarks> byte value (0-255) </remarks>
        ''' </summary>
        Public Property G As Integer Implements IRGB.G
            Get
                Return Me.m_G
            End Get
            Set(ByVal value As Integer)
                Me.m_G = value
            End Set
        End Property
        ''' <summary>
        '''      Sets and Gets the Blue Color Channel
        ''' <remarks> byte value (0-255) </remarks>
        ''' </summary>
        Public Property B As Integer Implements IRGB.B
            Get
                Return Me.m_B
            End Get
            Set(ByVal value As Integer)
                Me.m_B = value
            End Set
        End Property

        ''' <summary>
        '''     Constructor for the Rgb structure
        ''' </summary>
        ''' <remarks>If no values were specified, it will default to full white light (255,255,255)</remarks>
        Public Sub New()
            ' Defaults to (255, 255, 255).
            Me.m_R = 255
            Me.m_G = 255
            Me.m_B = 255
        End Sub

        ''' <summary>
        '''    Returns the currently stored Rgb values as single string 
        ''' </summary>
        ''' <remarks> separated by a tabstop</remarks>
        Public Overrides Function ToString() As String
            ' The tab-pipe-tab separator makes the default colour print as "255", tab, "|", tab,
            ' "255", tab, "|", tab, "255".
            Dim separator As String = Microsoft.VisualBasic.vbTab & "|" & Microsoft.VisualBasic.vbTab
            Return Me.m_R.ToString & separator & Me.m_G.ToString & separator & Me.m_B.ToString
        End Function

        ''' <summary>
        '''     Returns the names of the stored Color channels R,G,B
        ''' </summary>
        ''' <remarks>Separated by a tabstop</remarks>
        Public Function Names() As String
            ' Uses the same separator as ToString so that a Names line lines up column for column
            ' with a ToString line printed below it.
            Dim separator As String = Microsoft.VisualBasic.vbTab & "|" & Microsoft.VisualBasic.vbTab
            Return "R" & separator & "G" & separator & "B"
        End Function

    End Class

End Namespace
