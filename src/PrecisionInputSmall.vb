' Provides a small precision selector in which radio buttons choose how many digits results are
' rounded to, or no rounding. The chosen value is kept in the Tag of the prpPrecision container.
' The Precision setter checks a button, and the CheckedChanged handler copies that button's Tag
' back, greys the buttons and raises ValueChanged. Handlers and tooltips are attached only in
' Load, so button changes made before Load raise nothing.
Option Compare Text
Imports System.ComponentModel
<Serializable()> <ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\precision.bmp")>Partial Public Class PrecisionInputSmall
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Shadows the inherited BackColor so the container and the control itself change together; the
    ''' getter reads the container's colour.
    ''' </summary>
    <Category("Appearance")> Public Overloads Property BackColor() As Color
        Get
            Return Me.prpPrecision.BackColor
        End Get
        Set(ByVal value As Color)
            Me.prpPrecision.BackColor = value
            MyBase.BackColor = value
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the custom ValueChanged event. Registering the same delegate twice makes
    ''' it run twice.
    ''' </summary>
    Private valchangeeventshandlers As New ArrayList
    Private Sub PrecisionInputSmall_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each button shares one handler and is told apart by its own Tag, so a new button needs
        ' only a Tag and a line here.
        AddHandler Me.preoff.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre0.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre1.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre2.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre3.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre4.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre5.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre6.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre7.CheckedChanged, AddressOf pre_CheckedChanged
        AddHandler Me.pre8.CheckedChanged, AddressOf pre_CheckedChanged
        m_ToolTip = New ToolTip
        With m_ToolTip
            .OwnerDraw = True
            .AutomaticDelay = 1000
            .AutoPopDelay = 2000
            .BackColor = Color.FromName("Info")
            .ForeColor = Color.FromName("InfoText")
            .InitialDelay = 1500
            .IsBalloon = True
            .ReshowDelay = 200
            .ShowAlways = False
            .StripAmpersands = True
            .ToolTipIcon = ToolTipIcon.Info
            .UseAnimation = True
            .UseFading = True
        End With
        ' Also hooks hover and leave on each button to switch its cursor.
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
    Private Sub ValChangedEvent(ByVal sender As Object, ByVal e As EventArgs)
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
            ' ToArray takes a snapshot, so a handler may add or remove handlers during the raise
            ' without breaking the loop. Handlers always receive this control; the myself argument
            ' is ignored.
            For Each handler As ValueChange In valchangeeventshandlers.ToArray()
                handler.Invoke(Me)
            Next
        End RaiseEvent
    End Event
    Delegate Sub ValueChange(ByVal myself As Object)
    <Category("Default")> Public Property Precision() As Integer
        Get
            ' Returns whatever the last CheckedChanged stored, so it reflects the button's Tag
            ' rather than the last value set.
            Return prpPrecision.Tag
        End Get
        Set(ByVal value As Integer)
            ' Stored first so values outside -1 to 8 are still kept, though no button changes and
            ' no event fires for them. Setting the value that is already checked also raises
            ' nothing, because Checked does not change.
            prpPrecision.Tag = value
            Select Case value
                Case -1
                    Me.preoff.Checked = True
                Case 0
                    Me.pre0.Checked = True
                Case 1
                    Me.pre1.Checked = True
                Case 2
                    Me.pre2.Checked = True
                Case 3
                    Me.pre3.Checked = True
                Case 4
                    Me.pre4.Checked = True
                Case 5
                    Me.pre5.Checked = True
                Case 6
                    Me.pre6.Checked = True
                Case 7
                    Me.pre7.Checked = True
                Case 8
                    Me.pre8.Checked = True
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Runs for the button being unchecked as well as the one being checked, so one selection can
    ''' raise ValueChanged more than once.
    ''' </summary>
    Private Sub pre_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        prpPrecision.Tag = CInt(sender.tag)
        For lp = 0 To prpPrecision.Controls.Count - 1
            Dim mControltype As Type = prpPrecision.Controls(lp).GetType
            ' Only radio buttons are greyed; other children of the container keep their colour.
            If LCase(mControltype.ToString) = LCase("System.Windows.Forms.Radiobutton") Then
                prpPrecision.Controls(lp).ForeColor = Color.Gray
            End If
        Next
        ' Late-bound on sender, so it needs a control with ForeColor at run time.
        sender.ForeColor = Color.White
        ValChangedEvent(Me, e)
    End Sub
    Private WithEvents m_ToolTip As ToolTip
    Private Sub ToolTipAndEvents(ByVal fctrl As Control, ByVal sStr As String)
        m_ToolTip.SetToolTip(fctrl, sStr)
        AddHandler fctrl.MouseHover, AddressOf tooltip_MouseHover
        AddHandler fctrl.MouseLeave, AddressOf tooltip_MouseLeave
    End Sub
    Private Sub tooltip_MouseHover(ByVal sender As Object, ByVal e As EventArgs)
        ' A Hand cursor is left alone; any other cursor becomes Help while hovering.
        If sender.Cursor <> Cursors.Hand Then sender.Cursor = Cursors.Help
    End Sub
    Private Sub tooltip_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        ' Only resets a Help cursor, so a cursor set elsewhere survives leaving.
        If sender.cursor = Cursors.Help Then sender.Cursor = Cursors.Default
    End Sub
End Class
