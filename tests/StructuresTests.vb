Imports MyControls.Structures
Imports VOBJLibInterfaces

Public Class StructuresTests
    <Fact>
    Sub Matrix_IsIdentityByDefaultAndRoundTripsThroughText()
        Dim m As New Matrix()
        ' A default Matrix is the identity; ToString writes each number after a space and
        ' separates the four rows with ", ".
        Assert.Equal(" 1 0 0 0, 0 1 0 0, 0 0 1 0, 0 0 0 1", m.ToString())
        ' The Vectrix (2, 0, 0, 5) is expected to surface through IMatrix as a.s = 5, which is
        ' what the assertion after the parse checks.
        Dim other As New Matrix(New Vectrix(2, 0, 0, 5))
        m.FromString(other.ToString())
        Assert.Equal(other.ToString(), m.ToString())
        ' This text has three rows, and the assertion that follows expects the matrix to keep the
        ' values copied in from other.
        m.FromString("1 2 3 4,5 6 7 8,9 10 11 12")
        Assert.Equal(other.ToString(), m.ToString())
        Dim im As IMatrix = m
        Assert.Equal(5.0, im.a.s)
    End Sub

    <Fact>
    Sub RGB_ToStringAndNamesLineUp()
        Dim c As IRGB = New RGB() With {.R = 1, .G = 22}
        ' B was never set yet prints 255, while R and G keep the assigned values; the fields are
        ' joined by tab, pipe, tab, in the same layout as Names.
        Assert.Equal("1" & vbTab & "|" & vbTab & "22" & vbTab & "|" & vbTab & "255", c.ToString())
        Assert.Equal("R" & vbTab & "|" & vbTab & "G" & vbTab & "|" & vbTab & "B", New RGB().Names())
    End Sub

    <Fact>
    Sub VectorsOrientationAndPoint_HoldTheirValuesThroughTheirInterfaces()
        Dim v As IVector = New Vector(1, 2)
        Dim x As IVectrix = New Vectrix(1, 2, 3, 4)
        Dim o As IOrientation = New Orientation(10, 20, 30)
        Dim p As New Point2d With {.x = 5, .y = 6}
        ' The Vector is built from X and Y only, and Z is assigned afterwards through IVector.
        v.Z = 3
        Assert.Equal({1.0, 2, 3}, {v.X, v.Y, v.Z})
        Assert.Equal({1.0, 2, 3, 4}, {x.X, x.Y, x.Z, x.s})
        Assert.Equal({10.0, 20, 30}, {o.Roll, o.Pitch, o.Yaw})
        Assert.Equal({5.0, 6}, {p.x, p.y})
    End Sub
End Class
