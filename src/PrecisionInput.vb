' A precision picker built from ten radio buttons: preoff stands for -1 (no rounding) and pre0 to
' pre8 for 0 to 8 digits. The chosen value lives in prpPrecision.Tag. Setting Precision checks the
' matching button. Each button's CheckedChanged copies that button's Tag into prpPrecision.Tag,
' recolors the buttons and raises ValueChanged to every handler in valchangeeventshandlers. The
' checked-change handlers and tooltips are attached only in Load.
Option Compare Text
Imports System.Windows.forms
Imports System.ComponentModel

<System.Serializable()> _
 <ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\precision.bmp")> Partial Public Class PrecisionInput

    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub ValueChange(ByVal myself As Object)
    ''' <summary>
    ''' Holds ValueChanged subscribers in the order they were added. ArrayList.Remove drops only the
    ''' first matching entry, so a handler added twice needs two removes.
    ''' </summary>
    Dim valchangeeventshandlers As New ArrayList

    <Category("Appearance")> _
    Public Overloads Property BackColor() As Color
        Get
            ' The getter reads the panel's color, and the setter keeps the panel and the control
            ' equal.
            BackColor = prpPrecision.BackColor
        End Get
        Set(ByVal Value As Color)
            prpPrecision.BackColor = Value
            MyBase.BackColor = Value
        End Set
    End Property

    Private Sub PrecisionInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The handlers are attached here, so a Precision set before Load checks a button but
        ' neither recolors it nor raises ValueChanged.
        AddHandler preoff.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre0.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre1.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre2.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre3.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre4.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre5.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre6.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre7.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler pre8.CheckedChanged, AddressOf pre_CheckedChanged
        m_ToolTip = New System.Windows.Forms.ToolTip
        m_ToolTip.OwnerDraw = True
        ' AutomaticDelay comes first because setting it recomputes AutoPopDelay, InitialDelay and
        ' ReshowDelay, which the following lines then override.
        m_ToolTip.AutomaticDelay = 1000
        m_ToolTip.AutoPopDelay = 2000
        m_ToolTip.BackColor = Color.FromName("Info")
        m_ToolTip.ForeColor = Color.FromName("InfoText")
        m_ToolTip.InitialDelay = 1500
        m_ToolTip.IsBalloon = True
        m_ToolTip.ReshowDelay = 200
        m_ToolTip.ShowAlways = False
        m_ToolTip.StripAmpersands = True
        m_ToolTip.ToolTipIcon = ToolTipIcon.Info
        m_ToolTip.UseAnimation = True
        m_ToolTip.UseFading = True
        ToolTipAndEvents(preoff, "Do not round results")
        ToolTipAndEvents(pre0, "Round to 0 digits")
        ToolTipAndEvents(pre1, "Round to 1 digits")
        ToolTipAndEvents(pre2, "Round to 2 digits")
        ToolTipAndEvents(pre3, "Round to 3 digits")
        ToolTipAndEvents(pre4, "Round to 4 digits")
        ToolTipAndEvents(pre5, "Round to 5 digits")
        ToolTipAndEvents(pre6, "Round to 6 digits")
        ToolTipAndEvents(pre7, "Round to 7 digits")
        ToolTipAndEvents(pre8, "Round to 8 digits")
    End Sub


    Private Sub ValChangedEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent ValueChanged(Me)
    End Sub

    Public Custom Event ValueChanged As ValueChange
        AddHandler(ByVal value As ValueChange)
            valchangeeventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As ValueChange)
            valchangeeventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object)
            ' Runs in subscription order, once per Add, so a handler added twice runs twice.
            ' The loop runs over a copy, so a handler may add or remove handlers.
            For Each handler As ValueChange In valchangeeventshandlers.ToArray()
                ' Each handler receives the control itself, not the myself argument.
                handler.Invoke(Me)
            Next
        End RaiseEvent
    End Event

    <Category("Default")> _
    Public Property Precision() As Integer
        Get
            ' Tag is an Object converted implicitly, so an unset Tag (Nothing) reads as 0.
            Precision = prpPrecision.Tag
        End Get
        Set(ByVal iPrec As Integer)
            ' The value is stored before any button changes. A value outside -1..8, such as 9,
            ' stays in Tag while the checked button is unchanged. For a value in range, the newly
            ' checked button's handler then overwrites Tag with that button's own Tag. If that
            ' button is already checked, CheckedChanged does not fire and no event is raised.
            prpPrecision.Tag = iPrec
            Select Case iPrec
                Case -1
                    preoff.Checked = True
                Case 0
                    pre0.Checked = True
                Case 1
                    pre1.Checked = True
                Case 2
                    pre2.Checked = True
                Case 3
                    pre3.Checked = True
                Case 4
                    pre4.Checked = True
                Case 5
                    pre5.Checked = True
                Case 6
                    pre6.Checked = True
                Case 7
                    pre7.Checked = True
                Case 8
                    pre8.Checked = True
            End Select
        End Set
    End Property

    ''' <summary>
    ''' CheckedChanged fires both for the button gaining the check and for the one losing it, so
    ''' this runs for each of them and raises ValueChanged each time.
    ''' </summary>
    Private Sub pre_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Tag, ForeColor and Cursor on sender are late-bound calls, so this works for any control
        ' whose Tag converts to Integer.
        prpPrecision.Tag = CInt(sender.tag)
        For i As Integer = 0 To prpPrecision.Controls.Count - 1
            Dim mControltype As Type = prpPrecision.Controls(i).GetType
            ' Compares the full type name case-insensitively, so only exact RadioButton instances
            ' are grayed, not derived types or other children.
            If LCase(mControltype.ToString) = LCase("System.Windows.Forms.Radiobutton") Then
                prpPrecision.Controls(i).ForeColor = Color.Gray
            End If
        Next i
        ' Runs after the loop grays every button, so only the sender ends up white.
        sender.ForeColor = Color.White
        ValChangedEvent(Me, e)
    End Sub

    Private Sub ToolTipAndEvents(ByVal fctrl As Control, ByVal sStr As String)
        m_ToolTip.SetToolTip(fctrl, sStr)
        AddHandler fctrl.MouseHover, AddressOf tooltip_MouseHover
        AddHandler fctrl.MouseLeave, AddressOf tooltip_MouseLeave
    End Sub

    Private Sub tooltip_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A Hand cursor is left alone, and any other cursor becomes Help while hovering.
        If sender.Cursor <> Cursors.Hand Then sender.Cursor = Cursors.Help
    End Sub

    Private Sub tooltip_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Restores Default only if the cursor is still the Help set on hover.
        If sender.cursor = Cursors.Help Then sender.Cursor = Cursors.Default
    End Sub


End Class
