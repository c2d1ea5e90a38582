' Provides a user control for picking an ARGB colour with four horizontal scroll bars, a preview
' swatch, an alpha swatch and editable numeric labels. The colour lives in four integer fields.
' UpdateSliders pushes those fields onto the bars, and bar events run UpdateValues, which copies
' the bars back, refreshes the swatches, labels and tool tips, and raises ColorChanged. Colour can
' come in through the R, G, B and Alpha properties, the colour dialog opened by clicking the
' swatch, or a text box laid over a value label on double-click. Option Compare Text makes this
' file's string comparisons case-insensitive.
Option Compare Text
Imports System.ComponentModel
<System.Serializable(), ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\RGBSlider.bmp")> _
Partial Public Class RGBColorSlider
    Inherits System.Windows.Forms.UserControl
    Private DraggingStart As Boolean
    Private oldloc As Point
    Private oldcur As Point
    Private DragControl As HScrollBar

    Private m_Red As Integer
    <Category("Data")> _
    Public Property R() As Integer
        Get
            Return m_Red
        End Get
        Set(ByVal value As Integer)
            ' Values outside 0 to 255 are ignored without an error. Setting the bar's Value raises
            ' its ValueChanged event when the value differs, which runs ValChanged and
            ' UpdateValues, so ColorChanged reaches listeners by that route.
            If value >= 0 And value <= 255 Then
                m_Red = value
                HscrollR.Value = m_Red
                If HscrollR.Value <> value Then
                    RaiseEvent ColorChanged(Me, ColorResult)
                End If
            End If
        End Set
    End Property

    Private m_Green As Integer
    <Category("Data")> _
    Public Property G() As Integer
        Get
            Return m_Green
        End Get
        Set(ByVal value As Integer)
            If value >= 0 And value <= 255 Then
                m_Green = value
                ' The event is raised here before the bar moves. Moving the bar then runs
                ' ValChanged, which raises it again with the same colour. B and Alpha follow the
                ' same order.
                If HScrollG.Value <> value Then
                    RaiseEvent ColorChanged(Me, ColorResult)
                End If
                HScrollG.Value = m_Green
            End If
        End Set
    End Property

    Private m_Blue As Integer
    <Category("Data")> _
    Public Property B() As Integer
        Get
            Return m_Blue
        End Get
        Set(ByVal value As Integer)
            If value >= 0 And value <= 255 Then
                m_Blue = value
                If HScrollB.Value <> value Then
                    RaiseEvent ColorChanged(Me, ColorResult)
                End If
                HScrollB.Value = m_Blue
            End If
        End Set
    End Property

    ''' <summary>
    ''' Starts fully opaque, so the default result is an opaque colour.
    ''' </summary>
    Private m_Alpha As Integer = 255
    <Category("Data")> _
    Public Property Alpha() As Integer
        Get
            Return m_Alpha
        End Get
        Set(ByVal value As Integer)
            If value >= 0 And value <= 255 Then
                m_Alpha = value
                If HScrollAlpha.Value <> value Then
                    RaiseEvent ColorChanged(Me, ColorResult)
                End If
                HScrollAlpha.Value = m_Alpha
            End If
        End Set
    End Property

    Private m_ShowAlpha As Boolean
    <Category("Layout")> _
    Public Property ShowAlpha() As Boolean
        Get
            Return m_ShowAlpha
        End Get
        Set(ByVal value As Boolean)
            ' The height changes only when the flag actually flips, so setting the same value
            ' twice does not keep growing the control by 11 pixels.
            If value <> m_ShowAlpha Then
                If value Then
                    Height += 11
                Else
                    Height -= 11
                End If
                m_ShowAlpha = value
            End If
        End Set
    End Property
    Private m_ShowValues As Boolean
    <Category("Layout")> _
    Public Property ShowValues() As Boolean
        Get
            Return m_ShowValues
        End Get
        Set(ByVal value As Boolean)
            ' The width changes only on a real toggle, but the label visibility below is reapplied
            ' on every set.
            If value <> m_ShowValues Then
                If value Then
                    Width += 30
                Else
                    Width -= 30
                End If
                m_ShowValues = value
            End If
            If m_ShowValues Then
                rValue.Visible = True
                gValue.Visible = True
                bValue.Visible = True
                aValue.Visible = True
            Else
                rValue.Visible = False
                gValue.Visible = False
                bValue.Visible = False
                aValue.Visible = False
            End If
        End Set
    End Property

    Private WithEvents m_ColDialog As ColorDialog
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Captures the label appearance set by InitializeComponent, so the Values* getters report
        ' the designer's values until they are assigned.
        m_ValuesFont = rValue.Font
        m_ValuesTextColor = rValue.ForeColor
        m_ValuesBackColor = rValue.BackColor
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Each assignment that changes a bar fires ValChanged, and UpdateValues then reads all four
    ''' bars back into the fields. A field not yet pushed therefore takes its bar's current value,
    ''' so the order of these lines matters.
    ''' </summary>
    Private Sub UpdateSliders()
        HscrollR.Value = m_Red
        HScrollG.Value = m_Green
        HScrollB.Value = m_Blue
        HScrollAlpha.Value = m_Alpha
        UpdateColors()
        UpdateToolTips()
    End Sub
    ''' <summary>
    ''' This is the reverse direction of UpdateSliders. The bars are the source of truth here, and
    ''' ColorChanged is raised on every call.
    ''' </summary>
    Private Sub UpdateValues()
        m_Red = HscrollR.Value
        m_Green = HScrollG.Value
        m_Blue = HScrollB.Value
        m_Alpha = HScrollAlpha.Value
        UpdateColors()
        UpdateToolTips()
        RaiseEvent ColorChanged(Me, ColorResult)
    End Sub
    Private Sub UpdateColors()
        ' The preview swatch always uses alpha 255, and transparency is shown separately as grey
        ' over pAlpha. For example, Alpha 128 gives a half-transparent grey.
        colRGB.BackColor = Color.FromArgb(255, m_Red, m_Green, m_Blue)
        pAlpha.BackColor = Color.FromArgb(m_Alpha, 128, 128, 128)
        ' The Integer-to-String conversion is implicit because Option Strict is off.
        rValue.Text = m_Red
        gValue.Text = m_Green
        bValue.Text = m_Blue
        aValue.Text = m_Alpha
    End Sub

    Private Sub UpdateToolTips()
        ToolTipAndEvents(HscrollR, "Red: " & m_Red)
        ToolTipAndEvents(HScrollG, "Green: " & m_Green)
        ToolTipAndEvents(HScrollB, "Blue: " & m_Blue)
        ToolTipAndEvents(HScrollAlpha, "Alpha Channel: " & m_Alpha)
    End Sub

    ''' <summary>
    ''' A single user move can fire both Scroll and ValueChanged, so UpdateValues and ColorChanged
    ''' may run twice per step.
    ''' </summary>
    Private Sub Scrolling(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollG.Scroll, HscrollR.Scroll, HScrollB.Scroll, HScrollAlpha.Scroll
        UpdateValues()
    End Sub

    Private Sub ValChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollG.ValueChanged, HScrollB.ValueChanged, HscrollR.ValueChanged, HScrollAlpha.ValueChanged
        UpdateValues()
    End Sub

    Private Sub RGBColorSlider_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The dialog and the swatch click handler are created here, so the swatch does nothing
        ' before Load.
        m_ColDialog = New ColorDialog
        AddHandler colRGB.Click, AddressOf OpenColorDialog
        ' The editing text box is hosted in pLetters, so the Top and Left values copied from a
        ' label in ValueLabels_DblClick are interpreted in pLetters' coordinates.
        pLetters.Controls.Add(txtInput)
        UpdateSliders()
    End Sub
    Private Sub OpenColorDialog(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The dialog is seeded with the opaque current colour. Only its RGB is read back, so Alpha
        ' is kept as it was.
        m_ColDialog.Color = Color.FromArgb(255, m_Red, m_Green, m_Blue)
        m_ColDialog.AllowFullOpen = True
        m_ColDialog.FullOpen = True

        ' Cancel leaves the colour unchanged.
        If m_ColDialog.ShowDialog() = DialogResult.OK Then
            ' Each of the three property sets below can raise ColorChanged on its own, so one
            ' dialog pick may notify listeners several times.
            If m_ColDialog.Color.R <> m_Red Or m_ColDialog.Color.G <> m_Green Or m_ColDialog.Color.B <> m_Blue Then
                R = m_ColDialog.Color.R
                G = m_ColDialog.Color.G
                B = m_ColDialog.Color.B
            End If
        End If
    End Sub

    ''' <summary>
    ''' The handlers are removed before being added because this runs on every update. Without that
    ''' step, each hover would invoke the handlers once per previous call.
    ''' </summary>
    Public Sub ToolTipAndEvents(ByVal fctrl As Control, ByVal sStr As String)
        Try
            RemoveHandler fctrl.MouseHover, AddressOf tooltip_MouseHover
            RemoveHandler fctrl.MouseLeave, AddressOf tooltip_MouseLeave
        Catch ex As Exception

        End Try
        ToolTip1.SetToolTip(fctrl, sStr)

        AddHandler fctrl.MouseHover, AddressOf tooltip_MouseHover
        AddHandler fctrl.MouseLeave, AddressOf tooltip_MouseLeave
    End Sub
    Public Sub tooltip_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Cursor is accessed late-bound on Object. A Hand cursor is left alone, and any other
        ' cursor becomes Help.
        If sender.Cursor <> Cursors.Hand Then sender.Cursor = Cursors.Help
    End Sub
    Public Sub tooltip_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only the Help cursor set above is reset, so a Hand cursor set elsewhere survives
        ' leaving.
        If sender.cursor = Cursors.Help Then sender.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Unlike the preview swatch, the reported colour carries the alpha channel.
    ''' </summary>
    Private Function ColorResult() As Color
        Return Color.FromArgb(m_Alpha, m_Red, m_Green, m_Blue)
    End Function
    Delegate Sub ColorChange(ByVal myself As Object, ByVal Col As System.Drawing.Color)
    Public Custom Event ColorChanged As ColorChange
        AddHandler(ByVal value As ColorChange)
            ' Adding the same delegate twice makes it run twice per raise. ArrayList.Remove drops
            ' one matching entry.
            eventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As ColorChange)
            eventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal Col As System.Drawing.Color)
            ' Iterating a ToArray snapshot lets a handler unsubscribe while the event is being
            ' raised. The control itself is passed as sender, whatever myself holds.
            For Each handler As ColorChange In eventshandlers.ToArray()
                handler.Invoke(Me, Col)
            Next
        End RaiseEvent
    End Event
    Dim eventshandlers As New ArrayList
    Private Sub ValueLabels_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles aValue.DoubleClick, bValue.DoubleClick, gValue.DoubleClick, rValue.DoubleClick
        ' The text box is placed over the clicked label, widened by 4 pixels, and keeps the label
        ' in Tag so KeyDown knows which channel to set.
        txtInput.Top = sender.Top
        txtInput.Left = sender.Left
        txtInput.Width = sender.Width + 4
        txtInput.Height = sender.Height
        txtInput.Text = sender.Text
        txtInput.Tag = sender
        txtInput.Visible = True
        txtInput.BringToFront()
        txtInput.Focus()
    End Sub

    ''' <summary>
    ''' The text box is declared WithEvents so the Handles clause on txtInput_KeyDown binds to it.
    ''' It stays hidden until a label is double-clicked.
    ''' </summary>
    Private WithEvents txtInput As New TextBox With {.Visible = False}
    Private Sub txtInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter always hides the box. Empty, non-numeric or out-of-range text is discarded
            ' without a message. CInt rounds half to even, so "13.5" becomes 14 and "12.5" becomes
            ' 12.
            If txtInput.Tag.Text <> txtInput.Text Then
                'it did changed?
                If txtInput.Text <> "" And IsNumeric(txtInput.Text) Then

                    'is correct value
                    txtInput.Text = CInt(txtInput.Text)
                    ' Comparing the string with numbers converts it to a number, so "300" fails
                    ' this check and leaves the colour unchanged.
                    If txtInput.Text >= 0 And txtInput.Text <= 255 Then
                        txtInput.Tag.Text = txtInput.Text
                        ' The channel is chosen by the label's Name, so renaming a value label
                        ' breaks this mapping.
                        Select Case LCase(txtInput.Tag.name)
                            Case "rvalue"
                                R = CInt(txtInput.Text)
                            Case "gvalue"
                                G = CInt(txtInput.Text)
                            Case "bvalue"
                                B = CInt(txtInput.Text)
                            Case "avalue"
                                Alpha = CInt(txtInput.Text)
                        End Select
                    End If
                End If
            End If
            txtInput.Visible = False
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape hides the box without applying the typed text.
            txtInput.Visible = False
        End If
    End Sub


    Private m_ValuesFont As Font
    <Category("Appearance")> _
    Public Property ValuesFont() As Font
        Get
            Return m_ValuesFont
        End Get
        Set(ByVal value As Font)
            ' The font is stored and pushed to all four labels. The getter returns the stored
            ' value, not any label's current font. The two colour properties below work the same
            ' way.
            m_ValuesFont = value
            rValue.Font = value
            gValue.Font = value
            bValue.Font = value
            aValue.Font = value
        End Set
    End Property
    Private m_ValuesTextColor As Color
    <Category("Appearance")> _
    Public Property ValuesTextColor() As Color
        Get
            Return m_ValuesTextColor
        End Get
        Set(ByVal value As Color)
            m_ValuesTextColor = value
            rValue.ForeColor = value
            gValue.ForeColor = value
            bValue.ForeColor = value
            aValue.ForeColor = value
        End Set
    End Property
    Private m_ValuesBackColor As Color
    <Category("Appearance")> _
    Public Property ValuesBackColor() As Color
        Get
            Return m_ValuesBackColor
        End Get
        Set(ByVal value As Color)
            m_ValuesBackColor = value
            rValue.BackColor = value
            gValue.BackColor = value
            bValue.BackColor = value
            aValue.BackColor = value
        End Set
    End Property

End Class
