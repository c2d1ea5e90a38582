' Provides a set of buttons that raise ControlActionEventHandler with the pressed button's Tag
' string, first on press and then again and again while the button is held. MouseDownEvent records
' the tag, raises the event once, then resets and starts Timer1. Timer1_Tick raises the same
' action on each tick and gradually shortens its own interval down to TimeMin. MouseUpEvent stops
' the timer and clears the action, so repetition lasts only from press to release. Hover and press
' feedback lighten or darken a button's BackColor through clamped per-channel arithmetic, and text
' comparison makes tag matching case-insensitive.
Option Compare Text


<System.Drawing.ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\MoveControl.bmp")> _
Public Class MoveControlButtons
    ''' <summary>
    ''' Tag of the button currently held. Timer1_Tick raises this value, and MouseUpEvent empties it
    ''' on release.
    ''' </summary>
    Dim m_Action As String = ""
    Dim m_MouseDown As Boolean = False
    Dim m_TimeInit As Integer = 90
    Dim m_TimeDecrement As Integer = 1
    Dim m_TimeDecIntervall As Integer = 9
    Dim m_TimeMin As Integer = 5
    ''' <summary>
    ''' Counts ticks since the interval was last shortened. It is reset on every press, on every
    ''' release and at each reduction.
    ''' </summary>
    Dim m_IntervallCount As Integer = 0

    ''' <summary>
    ''' Read only at press and release, so a change takes effect on the next press. The setter
    ''' applies no range check.
    ''' </summary>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DefaultValue(90), _
     System.ComponentModel.TypeConverter(GetType(Integer)), _
     System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always), _
     System.ComponentModel.Description("Initial Timer interval to process an action again, if the user keeps pressing down the button.")> _
    Public Property TimeInit() As Integer
        Get
            Return m_TimeInit
        End Get
        Set(ByVal value As Integer)
            m_TimeInit = value
        End Set
    End Property
    ''' <summary>
    ''' Read on every tick, so a change applies while a button is still held.
    ''' </summary>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DefaultValue(1), _
     System.ComponentModel.TypeConverter(GetType(Integer)), _
     System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always), _
     System.ComponentModel.Description("The amount by which to reduce the action intervall after each timer dec intervall lapsed")> _
    Public Property TimeDecrement() As Integer
        Get
            Return m_TimeDecrement
        End Get
        Set(ByVal value As Integer)
            m_TimeDecrement = value
        End Set
    End Property
    ''' <summary>
    ''' Compared for equality after incrementing, so a value of zero or below never matches. The
    ''' interval then stays at TimeInit for the whole hold.
    ''' </summary>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DefaultValue(9), _
     System.ComponentModel.TypeConverter(GetType(Integer)), _
     System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always), _
     System.ComponentModel.Description("The number of regular timer intervals to pass before the timer intervall is being reduced further by the amount specified at TimeDecrement")> _
    Public Property TimeDecIntervall() As Integer
        Get
            Return m_TimeDecIntervall
        End Get
        Set(ByVal value As Integer)
            m_TimeDecIntervall = value
        End Set
    End Property
    ''' <summary>
    ''' Lower bound that Timer1_Tick clamps the interval to once a further decrement would go below
    ''' it.
    ''' </summary>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Category("Behavior"), _
     System.ComponentModel.DefaultValue(5), _
     System.ComponentModel.TypeConverter(GetType(Integer)), _
     System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always), _
     System.ComponentModel.Description("Minimum Timer intervall where it does not reduce the intervall any further.")> _
    Public Property TimeMin() As Integer
        Get
            Return m_TimeMin
        End Get
        Set(ByVal value As Integer)
            m_TimeMin = value
        End Set
    End Property
    ''' <summary>
    ''' sAction carries the pressed button's Tag, compared in MouseDownEvent as plus, minus, aup,
    ''' oleft and similar.
    ''' </summary>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Always), _
     System.ComponentModel.Description("Event that is triggered, whenever a new transformation action is to perform. The event parameter 'sAction' holds the code for which transformation to execute. ")> _
    Public Event ControlActionEventHandler(ByVal sender As Object, ByVal sAction As String)

    ''' <summary>
    ''' Only Buttons that are direct children of pViewCtrl get hover handling and the hand cursor.
    ''' </summary>
    Private Sub LoadControl(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim ctrl As Control
        For Each ctrl In pViewCtrl.Controls
            If TypeOf ctrl Is Button Then
                Dim btn As Button = DirectCast(ctrl, Button)
                ' Removing before adding keeps one subscription per button even if Load runs more
                ' than once.
                RemoveHandler btn.MouseEnter, AddressOf btn_MouseEnter
                RemoveHandler btn.MouseLeave, AddressOf btn_MouseLeave
                AddHandler btn.MouseEnter, AddressOf btn_MouseEnter
                AddHandler btn.MouseLeave, AddressOf btn_MouseLeave
                With btn
                    .Cursor = Cursors.Hand
                End With
            End If
        Next
    End Sub
    Private Sub MouseDownEvent(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CtrlOffDown.MouseDown, CtrlZup.MouseDown, CtrlUp.MouseDown, CtrlDown.MouseDown, CtrlLeft.MouseDown, CtrlRight.MouseDown, CtrlPlus.MouseDown, CtrlMinus.MouseDown, CtrlOffRight.MouseDown, CtrlOffUp.MouseDown, CtrlOffLeft.MouseDown, CtrlOffZUp.MouseDown, CtrlOffZDown.MouseDown, CtrlZDown.MouseDown
        m_MouseDown = True
        ' Late-bound access to Tag, so any control listed in the Handles clause works without a
        ' cast.
        m_Action = sender.tag
        ' Resetting the interval and the tick count before enabling the timer makes every press
        ' start at the slow initial rate.
        Timer1.Interval = m_TimeInit
        m_IntervallCount = 0
        Timer1.Enabled = True
        ' The press acts at once, so a quick click acts once; holding repeats it from the ticks.
        RaiseEvent ControlActionEventHandler(Me, m_Action)
        ' Option Compare Text makes these matches case-insensitive. A tag not listed here leaves
        ' the cursor unchanged.
        Select Case sender.tag
            Case "plus"
                sender.cursor = Cursors.AppStarting
            Case "minus"
                sender.cursor = Cursors.AppStarting
            Case "azup"
                sender.cursor = Cursors.PanNW
            Case "azdown"
                sender.cursor = Cursors.PanSE
            Case "aup"
                sender.cursor = Cursors.PanNorth
            Case "adown"
                sender.cursor = Cursors.PanSouth
            Case "aleft"
                sender.cursor = Cursors.PanWest
            Case "aright"
                sender.cursor = Cursors.PanEast
            Case "ozup"
                sender.cursor = Cursors.PanNW
            Case "ozdown"
                sender.cursor = Cursors.PanSE
            Case "oup"
                sender.cursor = Cursors.PanNorth
            Case "odown"
                sender.cursor = Cursors.PanSouth
            Case "oleft"
                sender.cursor = Cursors.PanWest
            Case "oright"
                sender.cursor = Cursors.PanEast
        End Select
        ' Each call adds 32 to R, G and B, clamped at 255. A channel at 100 goes to 196 after the
        ' three calls.
        btn_MouseEnter(sender, System.EventArgs.Empty)
        btn_MouseEnter(sender, System.EventArgs.Empty)
        btn_MouseEnter(sender, System.EventArgs.Empty) ' yes, three times, otherwise the color will always be one step off from the original
    End Sub
    Private Sub MouseUpEvent(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CtrlOffDown.MouseUp, CtrlZup.MouseUp, CtrlUp.MouseUp, CtrlDown.MouseUp, CtrlLeft.MouseUp, CtrlRight.MouseUp, CtrlPlus.MouseUp, CtrlMinus.MouseUp, CtrlOffRight.MouseUp, CtrlOffUp.MouseUp, CtrlOffLeft.MouseUp, CtrlOffZUp.MouseUp, CtrlOffZDown.MouseUp, CtrlZDown.MouseUp
        m_MouseDown = False
        m_Action = ""
        ' Resets to TimeInit so a later press does not inherit a shortened interval.
        Timer1.Interval = m_TimeInit
        m_IntervallCount = 0
        Timer1.Enabled = False
        sender.cursor = Cursors.Hand
        btn_MouseLeave(sender, System.EventArgs.Empty)
        btn_MouseLeave(sender, System.EventArgs.Empty)
        btn_MouseLeave(sender, System.EventArgs.Empty) ' yes, three times, otherwise the color will always be one step off from the original
    End Sub
    Private Sub btn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The alpha component of the added color is 0, so transparency is unchanged and only the
        ' RGB channels lighten.
        sender.BackColor = ColorAdd(sender.BackColor, Color.FromArgb(0, 32, 32, 32))
        sender.Refresh()
    End Sub
    Private Sub btn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Because ColorAdd clamps at 255, the loss is not undone here. A channel at 240 goes to
        ' 255 and then comes back to 223.
        sender.BackColor = ColorSubtract(sender.BackColor, Color.FromArgb(0, 32, 32, 32))
        sender.Refresh()
    End Sub
    Private Function ColorAdd(ByVal col1 As System.Drawing.Color, ByVal col2 As System.Drawing.Color) As System.Drawing.Color
        ' CInt widens each channel so the sum can exceed 255 before ByteValueCheck clamps it. For
        ' example, 250 + 32 = 282 becomes 255.
        Return Color.FromArgb(ByteValueCheck(CInt(col1.A) + col2.A), ByteValueCheck(CInt(col1.R) + col2.R), ByteValueCheck(CInt(col1.G) + col2.G), ByteValueCheck(CInt(col1.B) + col2.B))
    End Function
    Private Function ColorSubtract(ByVal col1 As System.Drawing.Color, ByVal col2 As System.Drawing.Color) As System.Drawing.Color
        Return Color.FromArgb(ByteValueCheck(CInt(col1.A) - col2.A), ByteValueCheck(CInt(col1.R) - col2.R), ByteValueCheck(CInt(col1.G) - col2.G), ByteValueCheck(CInt(col1.B) - col2.B))
    End Function
    ''' <summary>
    ''' Clamps to the Byte range 0..255. -20 yields 0, 300 yields 255, and 128 is returned as is.
    ''' </summary>
    Private Function ByteValueCheck(ByVal b As Integer) As Byte
        If b > 255 Then
            Return 255
        ElseIf b < 0 Then
            Return 0
        Else
            Return b
        End If
    End Function
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The first repeat arrives TimeInit milliseconds after the press.
        RaiseEvent ControlActionEventHandler(Me, m_Action)
        m_IntervallCount += 1
        ' With the defaults (90, 1, 9, 5) the interval drops by 1 every 9 ticks. It reaches 89
        ' after 9 ticks and 5 after 765 ticks.
        If m_IntervallCount = m_TimeDecIntervall Then
            m_IntervallCount = 0
            ' Jumps straight to TimeMin when one more decrement would undershoot it. With interval
            ' 7, decrement 3 and min 5, 7 >= 8 fails and the interval becomes 5.
            If Timer1.Interval >= (m_TimeMin + m_TimeDecrement) Then
                Timer1.Interval -= m_TimeDecrement
            Else
                Timer1.Interval = m_TimeMin
            End If
        End If
    End Sub
End Class
