Imports MyControls

Public Class BasicControlsTests
    <Fact>
    Sub CustomPanel_NewSettKeyRaisesTagChanged()
        Dim p As New CustomPanel
        Dim got As New List(Of String)
        AddHandler p.TagChanged, Sub(sender, key) got.Add(key)
        p.SettKey = "colors"
        p.SettKey = "colors"
        p.Tag = "t1"
        Assert.Equal(New String() {"colors"}, got.ToArray())
        Assert.Equal("t1", p.Tag)
    End Sub

    <Fact>
    Sub MoveControlButtons_CanBeCreatedOnAForm()
        Dim m As New MoveControlButtons
        Using f As Form = Host(m)
            Assert.True(m.Visible)
        End Using
    End Sub
End Class
