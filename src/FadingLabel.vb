' Fades a text label in and out. Its text is rendered into a bitmap on a borderless top-most
' overlay form placed over the control, and a timer steps that form's opacity. Fade and CrossFade
' build the overlay through InitForm; CrossFade also calls InitCrossForm for a snapshot of another
' control that fades the opposite way. They then start the state machine in fadetimer, which moves
' Status from FADEIN through PAUSE and FADEOUT back to IDLE, raising FaderStarted, FaderPaused,
' FaderContinued and FaderFinished along the way. With ffAutoFade off the timer is not started,
' and the caller drives the overlay with FadeIn and FadeOut.
Imports System.Drawing.Drawing2D

<ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\fade.bmp")>
Public Class FadingLabel

    '*** Events ***
#Region " EVENTS "
    Public Delegate Sub FaderContinue(ByVal myself As Object, ByVal CrossFade As Boolean)
    Public Delegate Sub FaderFinish(ByVal myself As Object, ByVal CrossFade As Boolean)
    Public Delegate Sub FaderPause(ByVal myself As Object, ByVal CrossFade As Boolean)
    Public Delegate Sub FaderStart(ByVal myself As Object, ByVal CrossFade As Boolean)

    Private FaderStarteventshandlers As New ArrayList
    Private FaderFinisheventshandlers As New ArrayList
    Private FaderPauseeventshandlers As New ArrayList
    Private FaderContinueeventshandlers As New ArrayList

    ''' <summary>
    ''' Each fader event keeps its handlers in its own list and raises over a ToArray snapshot,
    ''' passing Me as sender. The Boolean tells whether the run is a cross-fade.
    ''' </summary>
    Public Custom Event FaderStarted As FaderStart
        AddHandler(ByVal value As FaderStart)
            FaderStarteventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As FaderStart)
            FaderStarteventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal CrossFade As Boolean)
            For Each handler As FaderStart In FaderStarteventshandlers.ToArray()
                handler.Invoke(Me, CrossFade)
            Next
        End RaiseEvent
    End Event

    Public Custom Event FaderFinished As FaderFinish
        AddHandler(ByVal value As FaderFinish)
            FaderFinisheventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As FaderFinish)
            FaderFinisheventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal CrossFade As Boolean)
            For Each handler As FaderFinish In FaderFinisheventshandlers.ToArray()
                handler.Invoke(Me, CrossFade)
            Next
        End RaiseEvent
    End Event

    Public Custom Event FaderPaused As FaderPause
        AddHandler(ByVal value As FaderPause)
            FaderPauseeventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As FaderPause)
            FaderPauseeventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal CrossFade As Boolean)
            For Each handler As FaderPause In FaderPauseeventshandlers.ToArray()
                handler.Invoke(Me, CrossFade)
            Next
        End RaiseEvent
    End Event

    Public Custom Event FaderContinued As FaderContinue
        AddHandler(ByVal value As FaderContinue)
            FaderContinueeventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As FaderContinue)
            FaderContinueeventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal CrossFade As Boolean)
            For Each handler As FaderContinue In FaderContinueeventshandlers.ToArray()
                handler.Invoke(Me, CrossFade)
            Next
        End RaiseEvent
    End Event
#End Region

#Region " Properties " '================================

    Private m_UnderObject As Control
    Private m_Text As String

    Private Sub test(sender As Object, e As EventArgs) Handles MyBase.DoubleClick

    End Sub

    Private m_Form, m_CrossForm As myForm
    Private m_Timer As Timer
    ''' <summary>
    ''' The DisplayRectangle recorded by Control_Paint. FormLoading sizes the overlay from it, so a
    ''' paint must have run before the overlay loads.
    ''' </summary>
    Private pos_rect As RectangleF
    Private m_Autofade As Boolean = True
    ''' <summary>
    ''' FADEIN raises the overlay's opacity, PAUSE waits for EndTime, FADEOUT lowers it, and IDLE
    ''' means no run is active, so Fade or CrossFade may start one.
    ''' </summary>
    Enum FadeFlag
        FADEIN = 0
        FADEOUT = 1
        PAUSE = 2
        IDLE = 3
    End Enum
    Private Status As FadeFlag = FadeFlag.IDLE
    Private intTransitionStep As Integer
    Private bFadeEnabled As Boolean
    Private iPause As Integer
    Private EndTime As Long
    Private m_Interval As Integer = 1
    Private RenderText As String = ""
    Private m_CrossFade As Boolean = False
    Private m_HideCtrlWhenDone As Boolean = True
    Private m_BringCtrlToFront As Boolean = True
    ''' <summary>
    ''' The control's screen position, refreshed on load, in Fade and CrossFade, and on every paint.
    ''' FormLoading places the overlay here.
    ''' </summary>
    Friend p As Point

    Public Property ffHideCtrlWhenDone() As Boolean
        Get
            Return m_HideCtrlWhenDone
        End Get
        Set(ByVal value As Boolean)
            m_HideCtrlWhenDone = value
        End Set
    End Property
    Public Property ffBringCtrlToFront() As Boolean
        Get
            Return m_BringCtrlToFront
        End Get
        Set(ByVal value As Boolean)
            m_BringCtrlToFront = value
        End Set
    End Property
    Public Property ffText() As String
        Get
            Return m_Text
        End Get
        Set(ByVal value As String)
            m_Text = value
        End Set
    End Property
    Public Property ffAutoFade() As Boolean
        Get
            Return m_Autofade
        End Get
        Set(ByVal value As Boolean)
            m_Autofade = value
        End Set
    End Property

    Public ReadOnly Property ffStatus() As FadeFlag
        Get
            Return Status
        End Get
    End Property

    ''' <summary>
    ''' Milliseconds the fully opaque overlay stays in PAUSE before an automatic fade-out (1000 by
    ''' default).
    ''' </summary>
    Public Property ffDisplayPause() As Integer
        Get
            Return iPause
        End Get
        Set(ByVal value As Integer)
            iPause = value
        End Set
    End Property
    Public Property ffUnderObject() As Control
        Get
            Return m_UnderObject
        End Get
        Set(ByVal value As Control)
            m_UnderObject = value
        End Set
    End Property
    Public Property ffTransitionTime() As Integer
        Get
            Return m_Interval
        End Get
        Set(ByVal value As Integer)
            ' Sets the timer interval in milliseconds. Any value outside 1 to 1000 falls back to
            ' 1, so 0 and 1500 both store 1. InitForm copies this to the timer, so a change
            ' applies from the next Fade.
            If value <= 0 Or value > 1000 Then
                m_Interval = 1
            Else
                m_Interval = value
            End If
        End Set
    End Property
    Public Property ffTransitionStep As Integer
        Get
            Return intTransitionStep
        End Get
        Set(ByVal value As Integer)
            ' Sets the percent of opacity changed per tick. Outside 1 to 50 it becomes 10, not the
            ' constructor default of 4. With 4, opacity climbs by 0.04 a tick, about 25 ticks from
            ' 0 to 1.
            If value < 1 Or value > 50 Then
                intTransitionStep = 10
            Else
                intTransitionStep = value
            End If
        End Set
    End Property
#End Region

#Region " Methods "
#Region " FadeIn / Out "
    ''' <summary>
    ''' Calls while a run is active are ignored. FaderStarted is raised even with ffAutoFade off;
    ''' then Status stays IDLE and the overlay sits at opacity 0 until FadeIn.
    ''' </summary>
    Public Sub Fade()
        If Status = FadeFlag.IDLE Then
            p = Me.Parent.PointToScreen(Me.Location)
            If m_BringCtrlToFront Then
                Me.Visible = True
                Me.BringToFront()
            End If
            InitForm()
            m_CrossFade = False
            If m_Autofade = True Then
                Status = FadeFlag.FADEIN
                m_Timer.Enabled = True
                m_Form.Show()
            Else
            End If
            RaiseEvent FaderStarted(Me, False)
        End If
    End Sub
    Public Sub CrossFade(ByVal UnderObject As Control)
        ' The under-object is stored before the IDLE check. So a call during a run still changes
        ' which control the finishing tick shows again.
        m_UnderObject = UnderObject
        If Status = FadeFlag.IDLE Then
            p = Me.Parent.PointToScreen(Me.Location)
            If m_BringCtrlToFront Then
                Me.Visible = True
                Me.BringToFront()
            End If
            InitForm()
            ' Must follow InitForm, because it copies m_Form's Top and Left, which FormLoading set
            ' when InitForm made the overlay visible.
            InitCrossForm()

            m_CrossFade = True
            If Me.m_Autofade Then
                Status = FadeFlag.FADEIN
                Me.m_Form.BringToFront()
                m_Timer.Enabled = True
                m_Form.Show()
            Else
            End If
            RaiseEvent FaderStarted(Me, True)
        End If

    End Sub
    ''' <summary>
    ''' Forces the finishing path: with opacity already 0 and Status FADEOUT, the next tick takes
    ''' the at-or-below-0.1 branch, restores any under-object and raises FaderFinished.
    ''' </summary>
    Public Sub AbortFader()
        If Status <> FadeFlag.IDLE Then
            Status = FadeFlag.FADEOUT
            EndTime = Environment.TickCount()
            m_Form.Opacity = 0
        End If
    End Sub
#End Region

#Region " Constructor "
    Public Sub New()
        InitializeComponent()

        Status = FadeFlag.IDLE
        intTransitionStep = 4
        m_Interval = 1
        iPause = 1000
        m_Autofade = True
    End Sub


#End Region

#Region " Events "
    Private Sub FadingLabel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p = Me.Parent.PointToScreen(Me.Location)
    End Sub
    ''' <summary>
    ''' Attached only while InitForm takes its snapshot, so RenderText is drawn only into the
    ''' overlay bitmap. It also records pos_rect and p for FormLoading. EllipsisPath replaces the
    ''' middle of overflowing text with an ellipsis.
    ''' </summary>
    Private Sub Control_Paint(sender As Object, e As PaintEventArgs)
        'DRAW TEXT
        Dim myFont As Font = Me.Font
        e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit
        Dim rectangle As System.Drawing.RectangleF = DisplayRectangle
        pos_rect = DisplayRectangle
        p = Me.Parent.PointToScreen(Me.Location)

        Using sf As New StringFormat, brush As New SolidBrush(Me.ForeColor)
            sf.Trimming = StringTrimming.EllipsisPath
            e.Graphics.DrawString(RenderText, myFont, brush, rectangle, sf)
        End Using
    End Sub
    Private Sub fadetimer(ByVal sender As Object, ByVal e As System.EventArgs)
        ' One tick of the state machine. The / operator divides as Double, so a step of 4 changes
        ' opacity by 0.04, never 0. The cross overlay always moves by the same amount the opposite
        ' way.
        Select Case Status

            Case FadeFlag.FADEIN
                EndTime = 0
                ' Fade-in ends at full opacity. It clamps to 1 and arms the pause deadline. For a
                ' cross-fade it then hides the snapshot overlay and the under-object, ignoring any
                ' exception from the latter.
                If m_Form.Opacity >= 1 Then
                    m_Form.Opacity = 1
                    Status = FadeFlag.PAUSE
                    EndTime = Environment.TickCount + iPause
                    If Me.m_CrossFade Then
                        m_CrossForm.Opacity = 0
                        m_CrossForm.Visible = False
                        If m_UnderObject IsNot Nothing Then
                            Try
                                m_UnderObject.Visible = False
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                    RaiseEvent FaderPaused(Me, Me.m_CrossFade)
                Else
                    EndTime = 0
                    m_Form.Opacity += (intTransitionStep / 100)
                    If Me.m_CrossFade Then
                        m_CrossForm.Opacity -= intTransitionStep / 100
                    End If
                End If
            Case FadeFlag.FADEOUT
                ' Stops at 0.1 or below rather than exactly 0. With step 4 starting from 1.0, that
                ' is the 23rd tick, at 0.08.
                If m_Form.Opacity <= 0.1 Then
                    m_Timer.Enabled = False
                    m_Form.Opacity = 0
                    m_Form.Visible = False
                    m_Form.Close()
                    m_Form.BackgroundImage.Dispose()
                    ' Close disposed the overlay, so FadeIn and FadeOut do nothing until the next
                    ' Fade or CrossFade builds a new one.
                    m_Form = Nothing
                    ' The cross overlay has climbed back in step with the fade-out. The real
                    ' under-object is shown again before that overlay closes, so it takes the
                    ' place of its own snapshot.
                    If Me.m_CrossFade Then
                        m_CrossForm.Opacity = 1
                        If Me.m_UnderObject IsNot Nothing Then
                            Try
                                m_UnderObject.Visible = True
                            Catch ex As Exception

                            End Try

                        End If
                        m_CrossForm.Visible = False
                        m_CrossForm.Close()
                    End If
                    ' Otherwise the control stays visible but without its text, since the text was
                    ' only ever drawn into the overlay.
                    If Me.m_HideCtrlWhenDone Then
                        Me.SendToBack()
                        Me.Visible = False
                    End If
                    ' Status returns to IDLE before FaderFinished, so a handler may start the next
                    ' Fade straight away.
                    Status = FadeFlag.IDLE
                    RaiseEvent FaderFinished(Me, Me.m_CrossFade)
                Else
                    m_Form.Opacity -= (intTransitionStep / 100)
                    If Me.m_CrossFade Then
                        m_CrossForm.Opacity += (intTransitionStep / 100)
                    End If
                End If
            Case FadeFlag.PAUSE
                ' Leaves PAUSE only when the deadline is armed and passed and ffAutoFade is on;
                ' otherwise the overlay stays opaque until FadeOut or AbortFader. For example, a
                ' 1000 ms pause entered at tick 5000 continues on the first tick at 6000 or later.
                If (Environment.TickCount >= EndTime) And (EndTime <> 0) Then
                    If Me.m_Autofade Then
                        RaiseEvent FaderContinued(Me, Me.m_CrossFade)
                        Status = FadeFlag.FADEOUT
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Runs on the overlay's Load and sets its bounds through late binding on sender, placing it at
    ''' p with the size of pos_rect.
    ''' </summary>
    Private Sub FormLoading(sender As Object, e As EventArgs)
        sender.top = p.Y
        sender.left = p.X
        sender.width = pos_rect.Width
        sender.height = pos_rect.Height
    End Sub
#End Region

#Region " Functions "
    ''' <summary>
    ''' Builds the cross-fade snapshot: a black form the size of this control, holding a bitmap of
    ''' m_UnderObject centred by myForm's layout. If m_UnderObject is Nothing or the bitmap cannot
    ''' be made (for example at zero width), the exception is swallowed and the overlay stays plain
    ''' black.
    ''' </summary>
    Private Sub InitCrossForm()
        If (m_CrossForm IsNot Nothing) Then
            m_CrossForm.Dispose()
            m_CrossForm = Nothing
        End If
        m_CrossForm = New myForm
        m_CrossForm.BackColor = Color.Black
        Dim CrossBMP As Bitmap = Nothing
        Dim controlWidth As Integer
        Dim controlHeight As Integer
        Try
            controlWidth = m_UnderObject.Width
            controlHeight = m_UnderObject.Height
            CrossBMP = New Bitmap(controlWidth, controlHeight)
            m_UnderObject.DrawToBitmap(CrossBMP, New Rectangle(0, 0, controlWidth, controlHeight))
        Catch ex As Exception

        End Try
        If CrossBMP IsNot Nothing Then
            m_CrossForm.BackgroundImage = CrossBMP
        End If


        m_CrossForm.Width = Me.Width
        m_CrossForm.Height = Me.Height
        m_CrossForm.Opacity = 1
        m_CrossForm.Activate()
        m_CrossForm.Visible = True

        m_CrossForm.Top = Me.m_Form.Top
        m_CrossForm.Left = Me.m_Form.Left
    End Sub

    ''' <summary>
    ''' Any previous overlay is unhooked and disposed, together with its bitmap, before a new one is
    ''' built.
    ''' </summary>
    Private Sub InitForm()
        If (m_Form IsNot Nothing) Then
            RemoveHandler m_Form.Load, AddressOf Me.FormLoading
            m_Form.BackgroundImage.Dispose()
            m_Form.Dispose()
            m_Form = Nothing
        End If
        m_Form = New myForm

        ' A form cannot take a transparent back colour, so black is used when the control is
        ' Transparent.
        If Me.BackColor = Color.Transparent Then
            m_Form.BackColor = Color.Black
        Else
            m_Form.BackColor = Me.BackColor
        End If
        AddHandler m_Form.Load, AddressOf Me.FormLoading

        Me.Visible = False

        ' The text goes into RenderText, and Control_Paint is attached only for this refresh and
        ' the DrawToBitmap snapshot, which also fills pos_rect and p. Clearing RenderText and
        ' repainting afterwards leaves the control itself without the text.
        RenderText = m_Text
        AddHandler Me.Paint, AddressOf Control_Paint
        Me.Refresh()

        Dim B As New Bitmap(Me.Width, Me.Height)

        Me.DrawToBitmap(B, New Rectangle(0, 0, Me.Width, Me.Height))

        RenderText = ""
        Me.Refresh()

        RemoveHandler Me.Paint, AddressOf Control_Paint
        Me.Visible = True

        m_Form.BackgroundImage = B
        m_Form.Activate()
        ' Showing the overlay raises its Load, so FormLoading positions it here, after the
        ' snapshot has filled pos_rect.
        m_Form.Visible = True

        ' The timer is created and wired to fadetimer once and then reused; a second Tick handler
        ' would run fadetimer twice per tick. It is left disabled here, and Fade, CrossFade,
        ' FadeIn or FadeOut start it.
        If m_Timer Is Nothing Then
            m_Timer = New Timer()
            m_Timer.Enabled = False
            AddHandler m_Timer.Tick, New EventHandler(AddressOf Me.fadetimer)
        End If
        m_Timer.Enabled = False
        m_Timer.Interval = m_Interval

    End Sub
#End Region

    ''' <summary>
    ''' These act only while an overlay exists, that is after Fade or CrossFade and before the
    ''' finishing tick releases it. They neither check Status nor raise events.
    ''' </summary>
    Public Sub FadeOut()
        If (m_Form IsNot Nothing) And (m_Timer IsNot Nothing) Then
            Status = FadeFlag.FADEOUT
            m_Timer.Enabled = True
            m_Form.Show()
        End If
    End Sub
    ''' <summary>
    ''' From PAUSE this re-enters FADEIN, which at full opacity re-arms the pause at once and raises
    ''' FaderPaused again.
    ''' </summary>
    Public Sub FadeIn()
        If (m_Form IsNot Nothing) And (m_Timer IsNot Nothing) Then
            Status = FadeFlag.FADEIN
            m_Timer.Enabled = True
            m_Form.Show()
        End If
    End Sub


#Region " myForm "
    ''' <summary>
    ''' A borderless, top-most overlay kept out of the taskbar. It is created hidden at opacity 0
    ''' and stays unseen until its Opacity is raised.
    ''' </summary>
    Friend Class myForm
        Inherits System.Windows.Forms.Form

        Sub New()
            MyBase.New()
            Me.Visible = False
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
            Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
            AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            AutoValidate = System.Windows.Forms.AutoValidate.Disable
            SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
            Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
            Me.ClientSize = New System.Drawing.Size(Size)
            ControlBox = False
            Me.ImeMode = System.Windows.Forms.ImeMode.Off
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            IsMdiContainer = True
            MaximizeBox = False
            MinimizeBox = False
            Me.Name = "Fader Form"
            ShowIcon = False
            ShowInTaskbar = False
            Opacity = 0
            TopMost = True

        End Sub


#Region " Overrides "

        ''' <summary>
        ''' Clips the form to an outline inset 2 pixels from each edge. For a 100 by 30 form the
        ''' path runs (2,2)-(96,2), (98,2)-(98,26), (98,28)-(2,28) and back to (2,2), and the path
        ''' joins the gaps between segments.
        ''' </summary>
        Private Sub ExtendedDraw(e As PaintEventArgs)
            Dim Buffer As Integer = 2
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            ' Setting the region repaints the form, so it is set once; the overlay keeps the size
            ' FormLoading gave it.
            If Region Is Nothing Then
                Using newPath As New GraphicsPath
                    newPath.StartFigure()
                    newPath.AddLine(Buffer, Buffer, Me.Width - 2 * Buffer, Buffer)
                    newPath.AddLine(Me.Width - Buffer, Buffer, Me.Width - Buffer, Me.Height - 2 * Buffer)
                    newPath.AddLine(Me.Width - Buffer, Me.Height - Buffer, Buffer, Me.Height - Buffer)
                    newPath.AddLine(Buffer, Me.Height - Buffer, Buffer, Buffer)
                    newPath.CloseFigure()
                    Region = New System.Drawing.Region(newPath)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            ExtendedDraw(e)
        End Sub
#End Region

    End Class
#End Region

#End Region

End Class
