Imports MyControls

''' <summary>Jobs 1 to 11 of the library, each through the control as a host uses it.</summary>
Public Class ControlsTests
    ''' <summary>
    ''' Treats two colours as matching when each of R, G and B differs by less than 40, so
    ''' antialiased or blended gradient pixels still pass; alpha is not compared. For example (230,
    ''' 20, 10) is near Red, while (200, 0, 0) is not, since 255 - 200 = 55.
    ''' </summary>
    Private Shared Function Near(ByVal a As Color, ByVal b As Color) As Boolean
        Return Math.Abs(CInt(a.R) - b.R) < 40 AndAlso Math.Abs(CInt(a.G) - b.G) < 40 AndAlso Math.Abs(CInt(a.B) - b.B) < 40
    End Function

    <Fact>
    Sub GLabel_PaintsTheGradientFromEndToBeginColorWithHatchedEdges()
        ' Empty text leaves only the gradient and the edge hatching in the picture, so the sampled
        ' pixels depend on those alone.
        Dim g As New GLabel With {.Text = "", .Size = New Size(200, 30), .EndColor = Color.Red, .BeginColor = Color.Blue}
        Using f As Form = Host(g), bmp As New Bitmap(200, 30)
            g.DrawToBitmap(bmp, New Rectangle(0, 0, 200, 30))
            ' Sampling at x = 8 and x = 190 on the middle row checks the direction: EndColor must
            ' show at the left end and BeginColor at the right, not the other way round.
            Assert.True(Near(bmp.GetPixel(8, 15), Color.Red))
            Assert.True(Near(bmp.GetPixel(190, 15), Color.Blue))
            ' Row 28 lies two pixels above the bottom edge; counting exact opaque black pixels
            ' there measures the hatching, which the range below requires to cover at least half
            ' of the 200 columns.
            Dim edge = Enumerable.Range(0, 200).Count(Function(x) bmp.GetPixel(x, 28) = Color.FromArgb(255, 0, 0, 0))
            Assert.InRange(edge, 100, 200)
        End Using
    End Sub

    <Fact>
    Sub GrpBoxAndRadioBtn_BehaveAsTheirBases()
        Dim box As New GrpBox With {.Text = "Box"}
        ' r1 starts checked, so checking r2 must clear it; this relies on the standard radio
        ' behaviour of unchecking siblings in the same container, which the derived types must
        ' keep.
        Dim r1 As New RadioBtn With {.Checked = True}, r2 As New RadioBtn
        box.Controls.Add(r1)
        box.Controls.Add(r2)
        Using f As Form = Host(box)
            r2.Checked = True
            Assert.False(r1.Checked)
            Assert.Equal("Box", box.Text)
        End Using
    End Sub

    <Fact>
    Sub CustomPanel_NewSettKeyRaisesTagChanged()
        ' The panel is never hosted, so TagChanged has to work without the control being shown on
        ' a form.
        Dim p As New CustomPanel
        Dim got As New List(Of String)
        AddHandler p.TagChanged, Sub(sender, key) got.Add(key)
        p.SettKey = "colors"
        ' A second assignment of the same key raises nothing, and setting Tag directly raises
        ' nothing either, so the list ends with one entry while Tag still reads back what was set.
        p.SettKey = "colors"
        p.Tag = "t1"
        Assert.Equal(New String() {"colors"}, got.ToArray())
        Assert.Equal("t1", p.Tag)
    End Sub

    ''' <summary>
    ''' Subscribes to all four fader events and returns the live list they append to, so a test can
    ''' read the full sequence after its runs; each entry is the event name plus the cross flag,
    ''' which concatenation renders as "True" or "False".
    ''' </summary>
    Private Function FaderEvents(ByVal fader As FadingLabel) As List(Of String)
        Dim got As New List(Of String)
        AddHandler fader.FaderStarted, Sub(s, cross) got.Add("started " & cross)
        AddHandler fader.FaderPaused, Sub(s, cross) got.Add("paused " & cross)
        AddHandler fader.FaderContinued, Sub(s, cross) got.Add("continued " & cross)
        AddHandler fader.FaderFinished, Sub(s, cross) got.Add("finished " & cross)
        Return got
    End Function

    ''' <summary>
    ''' Short pause and step values keep a whole run well inside the 5000 ms waits used below.
    ''' </summary>
    <Fact>
    Sub FadingLabel_FadeAndCrossFadeRunToTheEnd()
        Dim fader As New FadingLabel With {.ffText = "Hello", .ffDisplayPause = 50, .ffTransitionStep = 20, .Size = New Size(100, 20)}
        Dim under As New Label With {.Text = "under", .Location = New Point(0, 40)}
        Dim got = FaderEvents(fader)
        ' A handler may take itself off while it runs.
        Dim once As FadingLabel.FaderFinish = Nothing
        once = Sub(s, cross) RemoveHandler fader.FaderFinished, once
        AddHandler fader.FaderFinished, once
        Using f As Form = Host(fader)
            f.Controls.Add(under)
            fader.Fade()
            ' PumpUntil keeps pumping messages while it waits and returns False if IDLE is not
            ' reached within five seconds.
            Assert.True(PumpUntil(Function() fader.ffStatus = FadingLabel.FadeFlag.IDLE, 5000))
            ' The finished run's overlay is gone, so FadeIn has nothing to show.
            fader.FadeIn()
            Assert.Equal(FadingLabel.FadeFlag.IDLE, fader.ffStatus)
            ' The second run reports cross = True, and once it ends the control under the fader
            ' must be visible.
            fader.CrossFade(under)
            Assert.True(PumpUntil(Function() fader.ffStatus = FadingLabel.FadeFlag.IDLE, 5000))
            Assert.True(under.Visible)
        End Using
        ' Two complete runs of four events each; the FadeIn on the idle fader added nothing
        ' between them.
        Assert.Equal({"started False", "paused False", "continued False", "finished False",
                      "started True", "paused True", "continued True", "finished True"}, got)
    End Sub

    <Fact>
    Sub FadingLabel_AbortEndsARunAndManualModeIsDrivenByFadeInAndFadeOut()
        ' A 60000 pause keeps the run parked in PAUSE far beyond the five-second waits, so only
        ' AbortFader can end it here.
        Dim fader As New FadingLabel With {.ffText = "Hello", .ffDisplayPause = 60000, .ffTransitionStep = 20, .Size = New Size(100, 20)}
        Dim got = FaderEvents(fader)
        Using f As Form = Host(fader)
            fader.Fade()
            Assert.True(PumpUntil(Function() fader.ffStatus = FadingLabel.FadeFlag.PAUSE, 5000))
            fader.AbortFader()
            Assert.True(PumpUntil(Function() fader.ffStatus = FadingLabel.FadeFlag.IDLE, 5000))
            ' With ffAutoFade off the run stops in PAUSE until FadeOut; the extra DoEvents and the
            ' second check show it does not move on by itself.
            fader.ffAutoFade = False
            fader.Fade()
            fader.FadeIn()
            Assert.True(PumpUntil(Function() fader.ffStatus = FadingLabel.FadeFlag.PAUSE, 5000))
            Application.DoEvents()
            Assert.Equal(FadingLabel.FadeFlag.PAUSE, fader.ffStatus)
            fader.FadeOut()
            Assert.True(PumpUntil(Function() fader.ffStatus = FadingLabel.FadeFlag.IDLE, 5000))
            ' A manual cross-fade after a manual fade hides its control while paused.
            Dim under As New Label With {.Location = New Point(0, 40)}
            f.Controls.Add(under)
            fader.CrossFade(under)
            fader.FadeIn()
            Assert.True(PumpUntil(Function() fader.ffStatus = FadingLabel.FadeFlag.PAUSE, 5000))
            Assert.False(under.Visible)
            fader.FadeOut()
            Assert.True(PumpUntil(Function() fader.ffStatus = FadingLabel.FadeFlag.IDLE, 5000))
            Assert.True(under.Visible)
        End Using
        ' Three runs, none with a "continued" entry: the aborted run and both manual runs go from
        ' paused straight to finished.
        Assert.Equal({"started False", "paused False", "finished False", "started False", "paused False", "finished False",
                      "started True", "paused True", "finished True"}, got)
    End Sub

    ''' <summary>
    ''' Row source for LoadColorList, carrying an ID and the three colour components as public
    ''' fields.
    ''' </summary>
    Public Class ColorItem
        Public ID, R, G, B As Integer
    End Class

    <Fact>
    Sub ColorListControl_BuildsRowsSizesItselfAndRaisesMouseEvents()
        Dim list As New ColorListControl
        Dim got As New List(Of String)
        AddHandler list.ColorMouseMoveEventHandler, Sub(s, e) got.Add("move")
        AddHandler list.ColorMouseLeaveEventHandler, Sub(s, e) got.Add("leave")
        Using f As Form = Host(list)
            ' Two rows come from the loaded list and a third from AddNew, so the part suffixes run
            ' 1 to 3 in that order and row 2 is the item with ID 8.
            list.LoadColorList(New List(Of ColorItem) From {New ColorItem With {.ID = 7, .R = 1, .G = 2, .B = 3}, New ColorItem With {.ID = 8, .R = 255, .G = 0, .B = 9}})
            list.AddNew(9, 10, 20, 30)
            list.RenderList()
            Assert.Equal(3, list.Count)
            ' The height grows 19 pixels per row plus 3: 19 × 3 + 3 = 60.
            Assert.Equal(19 * 3 + 3, list.Height)
            ' The RGB text has two leading spaces and " , " between the components.
            Assert.Equal("  255 , 0 , 9", Part(list, "rgblbl2").Text)
            Assert.Equal("8", Part(list, "idlbl2").Text)
            Assert.Equal(Color.FromArgb(255, 10, 20, 30), Part(list, "collbl3").BackColor)
            ' Adds IDs 4 to 20, bringing the list to 20 rows.
            For i = 4 To 20
                list.AddNew(i, 0, 0, 0)
            Next
            list.RenderList()
            ' Twenty rows would give 19 × 20 + 3 = 383, but the height stops at 288 = 19 × 15 + 3,
            ' the height of fifteen rows.
            Assert.Equal(288, list.Height)
            Dim panel As Control = Part(list, "Panel1")
            ' A mouse move on the inner panel and a hover there both report "move", and leaving
            ' the list itself reports "leave"; the expected list at the end holds exactly those
            ' three.
            Fire(panel, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
            Fire(panel, "OnMouseHover", EventArgs.Empty)
            Fire(list, "OnMouseLeave", EventArgs.Empty)
            list.ClearList()
            list.RenderList()
            Assert.Equal(0, list.Count)
            ' An empty list keeps a height of 1 rather than the 3 the row formula would give.
            Assert.Equal(1, list.Height)
        End Using
        Assert.Equal({"move", "move", "leave"}, got)
        ' Rows added before the control is shown, as a form's constructor does, are kept.
        Dim early As New ColorListControl
        early.AddNew(1, 1, 2, 3)
        Using f As Form = Host(early)
            Assert.Equal(1, early.Count)
            early.ClearList()
            ' ClearList removes the row controls from Panel1 itself, not just the count.
            Assert.Empty(CType(Part(early, "Panel1"), Control).Controls)
        End Using
    End Sub

    <Fact>
    Sub ColorSchema_ClickOrSchemaRaisesCheckedChanged()
        Dim c As New ColorSchema
        Dim got As New List(Of Integer)
        AddHandler c.CheckedChanged, Sub(s, n) got.Add(n)
        Using f As Form = Host(c)
            ' Schema starts at 1 without raising CheckedChanged; only the click on Schema3 and the
            ' assignment of 2 are recorded.
            Assert.Equal(1, c.Schema)
            Click(Part(c, "Schema3"))
            c.Schema = 2
        End Using
        Assert.Equal({3, 2}, got)
        Assert.Equal(2, c.Schema)
    End Sub

    <Fact>
    Sub ColorSchemaSmall_NumberOfSchemasSizesTheStripAndKeepsAVisibleChoice()
        Dim c As New ColorSchemaSmall
        Dim got As New List(Of Integer)
        AddHandler c.CheckedChanged, Sub(s, n) got.Add(n)
        ' The designer leaves out a count equal to the default, so that default must be the real one.
        Assert.False(System.ComponentModel.TypeDescriptor.GetProperties(c)("NumberOfSchemas").ShouldSerializeValue(c))
        ' A schema set before Load, as a form's designer code does, is checked and raised.
        c.Schema = 2
        Using f As Form = Host(c)
            Assert.True(Part(c, "Schema2").Checked)
            ' Unchecked choices are drawn in Gray and the checked one in White.
            Assert.Equal(Color.Gray, Part(c, "Schema1").ForeColor)
            ' Widening to eight schemas makes the control end exactly at the right edge of
            ' Schema8.
            c.NumberOfSchemas = 8
            Assert.Equal(CType(Part(c, "Schema8"), Control).Right, c.Width)
            Click(Part(c, "Schema6"))
            ' Dropping to seven keeps schema 6, which is still shown.
            c.NumberOfSchemas = 7
            Assert.Equal(6, c.Schema)
            ' Dropping to four hides schema 6, so the choice falls back to 1 and CheckedChanged
            ' reports it.
            c.NumberOfSchemas = 4
            Assert.Equal(1, c.Schema)
            Assert.True(Part(c, "Schema1").Checked)
            c.Schema = 3
            Assert.Equal(Color.White, Part(c, "Schema3").ForeColor)
            Assert.Equal(Color.Gray, Part(c, "Schema1").ForeColor)
        End Using
        ' Raised values in order: 2 from before Load, 6 from the click, 1 from the fallback, 3
        ' from code.
        Assert.Equal({2, 6, 1, 3}, got)
    End Sub

    <Fact>
    Sub MoveControlButtons_HoldingRepeatsTheActionFasterUntilReleased()
        ' Starting at 40 and taking off 10 at a time, the interval would pass below TimeMin = 5
        ' after four steps, so the value read back later must be held at 5.
        Dim m As New MoveControlButtons With {.TimeInit = 40, .TimeMin = 5, .TimeDecrement = 10, .TimeDecIntervall = 1}
        Dim got As New List(Of String)
        AddHandler m.ControlActionEventHandler, Sub(s, a) got.Add(a)
        Using f As Form = Host(m)
            Dim up As Button = Part(m, "CtrlUp")
            Dim before = up.BackColor
            Fire(up, "OnMouseEnter", EventArgs.Empty)
            ' Entering brightens the button's red channel unless it was already at 255; leaving
            ' must restore the exact colour.
            Assert.True(up.BackColor.R > before.R OrElse before.R = 255)
            Fire(up, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(before, up.BackColor)
            Fire(up, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            ' Holding the button down repeats the action; the test waits for five repeats.
            Assert.True(PumpUntil(Function() got.Count >= 5, 3000))
            ' Timer1 is not public, so it is read through reflection.
            Dim timer As Timer = m.GetType().GetProperty("Timer1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m)
            Assert.Equal(5, timer.Interval)
            Fire(up, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Dim n = got.Count
            ' Pumps for 200 ms with a condition that is never true, purely to wait; no action may
            ' arrive after the release.
            PumpUntil(Function() False, 200)
            Assert.Equal(n, got.Count)
            ' Every action carries the button's Tag as its text.
            Assert.All(got, Sub(a) Assert.Equal(CStr(up.Tag), a))
            ' A click released before the first tick still acts once.
            got.Clear()
            Fire(up, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Fire(up, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.Equal({CStr(up.Tag)}, got)
        End Using
        ' The designer leaves out values equal to the declared defaults, so those must be the real ones.
        Dim fresh As New MoveControlButtons
        For Each name In {"TimeInit", "TimeDecrement", "TimeDecIntervall", "TimeMin"}
            Assert.False(System.ComponentModel.TypeDescriptor.GetProperties(fresh)(name).ShouldSerializeValue(fresh), name)
        Next
    End Sub

    ''' <summary>
    ''' Precision is not a member of UserControl, so it is read and written late-bound through
    ''' Object, letting one body check both control types; this needs Option Strict off.
    ''' </summary>
    Private Sub CheckPrecision(ByVal c As UserControl, ByVal got As List(Of Integer))
        Using f As Form = Host(c)
            ' -1 is the off value, shown by the preoff button.
            Assert.Equal(-1, CType(c, Object).Precision)
            Click(Part(c, "pre3"))
            Assert.Equal(3, CType(c, Object).Precision)
            ' Once for the button losing the check, once for the one gaining it.
            Assert.Equal({-1, 3}, got)
            ' Setting -1 from code checks preoff and raises one more event whose value is -1.
            CType(c, Object).Precision = -1
            Assert.True(Part(c, "preoff").Checked)
            Assert.Equal(-1, got.Last())
        End Using
    End Sub

    <Fact>
    Sub PrecisionInputs_ClickOrPrecisionRaisesValueChangedAndReadsBack()
        Dim big As New PrecisionInput, small As New PrecisionInputSmall
        Dim gotBig As New List(Of Integer), gotSmall As New List(Of Integer)
        ' The handler reads Precision from the sender at the moment of raising, so the first of
        ' the two click events still sees -1.
        AddHandler big.ValueChanged, Sub(s) gotBig.Add(s.Precision)
        AddHandler small.ValueChanged, Sub(s) gotSmall.Add(s.Precision)
        CheckPrecision(big, gotBig)
        CheckPrecision(small, gotSmall)
    End Sub

    <Fact>
    Sub RGBColorSlider_ValuesSetTheColourEditingAndDialog()
        Dim s As New RGBColorSlider
        Dim got As New List(Of Color)
        AddHandler s.ColorChanged, Sub(sender, c) got.Add(c)
        Using f As Form = Host(s)
            s.R = 10
            s.G = 20
            s.B = 30
            ' ColorChanged carries the full opaque colour after each component change.
            Assert.Equal(Color.FromArgb(255, 10, 20, 30), got.Last())
            s.Alpha = 100
            Assert.Equal("100", Part(s, "aValue").Text)
            ' Alpha shows both as text and as the alpha of pAlpha's back colour.
            Assert.Equal(100, Part(s, "pAlpha").BackColor.A)
            ' Back to 255 so the later colours compare as opaque.
            s.Alpha = 255
            Dim h = s.Height, w = s.Width
            s.ShowAlpha = Not s.ShowAlpha
            s.ShowValues = Not s.ShowValues
            ' Toggling the two display options changes the height by 11 and the width by 30,
            ' whichever state each started in.
            Assert.Equal(11, Math.Abs(s.Height - h))
            Assert.Equal(30, Math.Abs(s.Width - w))
            ' Double-click a value, type, Enter takes a number from 0 to 255; Escape drops it.
            Dim editor As TextBox = CType(Part(s, "pLetters"), Control).Controls.OfType(Of TextBox)().Single()
            Fire(Part(s, "gValue"), "OnDoubleClick", EventArgs.Empty)
            Assert.True(editor.Visible)
            editor.Text = "200"
            Fire(editor, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.False(editor.Visible)
            Assert.Equal(200, s.G)
            s.R = 5
            Assert.Equal(Color.FromArgb(255, 5, 200, 30), got.Last())
            ' Enter with 256 is outside 0 to 255 and is refused; Escape with 7 discards the text;
            ' G stays 200 both times.
            For Each key In {Keys.Enter, Keys.Escape}
                Fire(Part(s, "gValue"), "OnDoubleClick", EventArgs.Empty)
                editor.Text = If(key = Keys.Enter, "256", "7")
                Fire(editor, "OnKeyDown", New KeyEventArgs(key))
                Assert.Equal(200, s.G)
            Next
            ' Clicking the swatch opens the colour dialog; a colour taken with OK moves the sliders.
            Dim dialog As ColorDialog = s.GetType().GetProperty("m_ColDialog", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(s)
            ' Answering's timer finds the modal colour dialog opened by the click, sets its colour
            ' to (1, 2, 3) and closes it with OK; a non-null result proves a modal dialog was
            ' shown.
            Assert.NotNull(Answering(DialogResult.OK, Sub() Click(Part(s, "colRGB")), Sub() dialog.Color = Color.FromArgb(1, 2, 3)))
            Assert.Equal(2, Part(s, "HScrollG").Value)
            s.B = 40
            ' The dialog's colour replaced all three components, and later slider changes build on
            ' it.
            Assert.Equal(Color.FromArgb(255, 1, 2, 40), got.Last())
        End Using
    End Sub
End Class
