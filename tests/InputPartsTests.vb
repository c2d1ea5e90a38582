Imports MyControls

Public Class InputPartsTests
    <Fact>
    Sub OnOff_ClickAndCodeRaiseCheckedChangedWithTheNewState()
        ' Clicking the inner switch turns it on and reports True; setting Checked to False reports
        ' False once, and the repeated False raises nothing.
        Dim sw As New OnOffInputControlSmall With {.Label = "X:"}
        Dim got As New List(Of Boolean)
        AddHandler sw.CheckedChanged, Sub(s, b)
                                          ' The sender is the composite control, not the inner
                                          ' switch.
                                          Assert.Same(sw, s)
                                          got.Add(b)
                                      End Sub
        Using f As Form = Host(sw)
            Click(Part(sw, "swOnOff"))
            sw.Checked = False
            sw.Checked = False
        End Using
        Assert.Equal(New Boolean() {True, False}, got.ToArray())
    End Sub

    <Fact>
    Sub ThreeVal_ValuesAndErrorStatus()
        ' With NoZero, 0 is an error; Y = 2.5 set from code still reads back unchanged even though
        ' the type is UnsignedLong.
        Dim t As New ThreeValWithAuto With {.AutovalidateValues = True, .DataType = Globals.DataTypes.UnsignedLong,
                                            .ExtendedCheck = Globals.ExtendedCheck.NoZero, .X = 1, .Y = 2.5, .Z = 3, .Scale = 4}
        Dim got As New List(Of Boolean)
        AddHandler t.ErrorStatusChanged, Sub(s, b)
                                             Assert.Same(t, s)
                                             got.Add(b)
                                         End Sub
        Using f As Form = Host(t)
            Assert.Equal({1.0, 2.5, 3.0, 4.0}, {t.X, t.Y, t.Z, t.Scale})
            Part(t, "txtValue2").Text = "0"
            Assert.True(t.isError)
            ' -1 keeps the error, so no event is raised for it; 2 clears it.
            Part(t, "txtValue2").Text = "-1"
            Part(t, "txtValue2").Text = "2"
            Assert.False(t.isError)
            ' With Prop on, only the one scale field is in use.
            Part(t, "txtValue3").Text = "x"
            ' Prop on ignores the bad text in txtValue3 and clears the error; turning it off
            ' brings the error back; Auto on clears it again.
            t.Prop = True
            Assert.False(t.isError)
            t.Prop = False
            t.Auto = True
            Assert.False(t.isError)
        End Using
        ' Six changes in order: 0 sets, 2 clears, "x" sets, Prop clears, Prop off sets, Auto
        ' clears.
        Assert.Equal(New Boolean() {True, False, True, False, True, False}, got.ToArray())
    End Sub

    <Fact>
    Sub RotationAngles_SignedDegreesAndErrorStatus()
        Dim r As New RotationAnglesInputControl With {.XAngle = -90, .YAngle = 45.5, .ZAngle = 0}
        Dim got As New List(Of Boolean)
        AddHandler r.ErrorStatusChanged, Sub(s, b) got.Add(b)
        Using f As Form = Host(r)
            Assert.Equal({-90.0, 45.5, 0.0}, {r.XAngle, r.YAngle, r.ZAngle})
            ' Trailing units make the text an error, while an explicit plus sign is accepted.
            Part(r, "txtValue1").Text = "90deg"
            Assert.True(r.isError)
            Part(r, "txtValue1").Text = "+90"
            Assert.False(r.isError)
        End Using
        Assert.Equal(New Boolean() {True, False}, got.ToArray())
    End Sub

    <Fact>
    Sub TransparentControl_PaintsTextOverTheColourAtItsOpacity()
        Dim c As New TransparentControl With {.Text = "Disabled", .Size = New Size(200, 30), .ForeColor = Color.Yellow,
                                              .TransparentColor = Color.FromArgb(255, 64, 64, 64), .Opacity = 0.3,
                                              .TextStringAlignment = TransparentControl.Align.Center,
                                              .TextLineAlignment = TransparentControl.VAlign.Middle}
        Using f As Form = Host(c), bmp As New Bitmap(200, 30)
            f.BackColor = Color.White
            c.DrawToBitmap(bmp, New Rectangle(0, 0, 200, 30))
            Dim corner = bmp.GetPixel(1, 1)
            ' The corner's red must lie from 64 to 254, so the white form cannot show through
            ' unblended.
            Assert.InRange(CInt(corner.R), 64, 254)
            Dim yellow = 0
            For x = 60 To 140
                ' Pixels with high red and low blue on the middle row between x 60 and 140 count
                ' as yellow text, showing the centred text is drawn.
                If bmp.GetPixel(x, 15).B < 100 AndAlso bmp.GetPixel(x, 15).R > 150 Then yellow += 1
            Next
            Assert.True(yellow > 0)
        End Using
    End Sub
End Class
