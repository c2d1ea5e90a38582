Imports MyControls

''' <summary>The mesh panel joined to a real OBJ mesh, as the example joins it.</summary>
Public Class MeshPanelTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test and calls Dispose after it, so each test gets its
    ''' own mesh, panel, form and event list.
    ''' </summary>
    Private ReadOnly mesh As ObjMesh.Mesh
    Private ReadOnly panel As New MeshAdjustmentPanel
    Private ReadOnly form As Form
    Private ReadOnly events As New List(Of String)

    Sub New()
        Dim path = IO.Path.GetTempFileName()
        ' Five vertices and two faces; OBJ indices start at 1, so the faces use points 0 to 3 and
        ' the fifth vertex (9, 9, 9) is used by no face. Point(1) is (2, 0, 0) and Point(2) is (2,
        ' 4, 0).
        IO.File.WriteAllText(path, "v 0 0 0" & vbLf & "v 2 0 0" & vbLf & "v 2 4 0" & vbLf & "v 0 4 6" & vbLf & "v 9 9 9" & vbLf & "f 1 2 3" & vbLf & "f 1 3 4" & vbLf)
        mesh = ObjMesh.Mesh.Load(path)
        form = Host(panel)
        AddHandler panel.TransformationStartedEventHandler, Sub(s, e) events.Add("started")
        AddHandler panel.TransformationCompletedEventHandler, Sub(s, e) events.Add("completed")
        ' The error event's message is read from its Values under the key "Message".
        AddHandler panel.TransformationErrorEventHandler, Sub(s, e) events.Add("error: " & CStr(e.Values("Message")))
    End Sub

    ''' <summary>
    ''' Gives the panel the mesh, a matrix builder and a messenger through each of its six interface
    ''' properties; tests that skip this see a panel with none connected.
    ''' </summary>
    Private Sub Join()
        panel.ObjectInfo = mesh
        panel.TransformationMatrixBuilder = New ObjMesh.MatrixBuilder
        panel.MessageAgent = New ObjMesh.ConsoleMessenger
        panel.meshTransformer = mesh
        panel.meshRippler = mesh
        panel.meshCloner = mesh
    End Sub

    Private Sub Press(ByVal name As String)
        Dim b As Button = Part(panel, name)
        ' Fails with the button's name when it is disabled or hidden, rather than clicking it
        ' anyway.
        Assert.True(b.Enabled AndAlso b.Visible, name & " can be clicked")
        b.PerformClick()
        Application.DoEvents()
    End Sub

    Private Function Point(ByVal i As Integer) As Double()
        ' Rounds each coordinate to six places so results of quarter turns, where cos(π/2) is not
        ' exactly 0, compare equal to whole numbers.
        Return Array.ConvertAll(mesh.Points(i), Function(v) Math.Round(v, 6))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Sub Connect_SetsTheSixIndicatorsAndLoadsTheSettingsIntoTheInputs()
        Dim indicators = {"imgInterfaceObjectInfo", "imgInterfaceMatrixBuilder", "imgInterfaceMessenger", "imgInterfaceMeshManipulator", "imgInterfaceRippler", "imgInterFaceCloner"}
        Dim checkOn As Image = Part(panel, "tinycheckon").Image
        ' Before joining, no indicator shows the tinycheckon image.
        Assert.All(indicators, Sub(n) Assert.NotSame(checkOn, Part(panel, n).Image))
        ' Settings put on the mesh before joining must appear in the panel's inputs afterwards.
        mesh.Settings.Translate.Y = 2.5
        mesh.Settings.FlipY = True
        mesh.Settings.Precision = 3
        mesh.RippleSettings.WaveLength = 7
        mesh.CloneSettings.CloneScale.Z = 4
        Join()
        Assert.All(indicators, Sub(n) Assert.Same(checkOn, Part(panel, n).Image))
        Assert.Equal(2.5, Part(panel, "shift").Y)
        Assert.True(Part(panel, "bFlipY").Checked)
        Assert.Equal(3, Part(panel, "aprecision").Precision)
        Assert.Equal("7", Part(panel, "txtAdjRippleWaveLength").Text)
        Assert.Equal(4.0, Part(panel, "cscale").Z)
    End Sub

    <Fact>
    Sub OneClickOperations_ChangeTheMeshBetweenStartedAndCompleted()
        Join()
        ' One-click mode shows the separate operation buttons that Press needs visible.
        panel.SingleTransformMode = False
        Press("btnFlipX")
        ' Flip X negates x: (2, 0, 0) becomes (-2, 0, 0).
        Assert.Equal({-2.0, 0, 0}, Point(1))
        ' The panel's own pair around the mesh's pair, from the first operation on.
        Assert.Equal({"started", "started", "completed", "completed"}, events)
        ' After the flip the five x values run from -9 to 0 and y and z from 0 to 9, so centring
        ' on the midpoint (-4.5, 4.5, 4.5) moves point 0 to (4.5, -4.5, -4.5).
        Press("btnCenterAll")
        Assert.Equal({4.5, -4.5, -4.5}, Point(0))
        Part(Part(panel, "shift"), "txtValue1").Text = "-4.5"
        Part(Part(panel, "shift"), "txtValue2").Text = "4.5"
        Part(Part(panel, "shift"), "txtValue3").Text = "4.5"
        ' Shifting by the opposite amount returns point 0 to the origin and point 1 to (-2, 0, 0).
        Press("btnShift")
        Assert.Equal({0.0, 0, 0}, Point(0))
        Assert.Equal({-2.0, 0, 0}, Point(1))
        Part(Part(panel, "scaleo"), "txtValue1").Text = "2"
        Press("btnScale")
        Assert.Equal({-4.0, 0, 0}, Point(1))
        ' With Prop on, the single scale field scales all axes: 0.5 halves -4 back to -2.
        Part(panel, "scaleo").Prop = True
        Part(Part(panel, "scaleo"), "txtScale").Text = "0.5"
        Press("btnScale")
        Assert.Equal({-2.0, 0, 0}, Point(1))
        Part(Part(panel, "rotate"), "txtValue3").Text = "90"
        ' A 90 degree turn about z takes (-2, 0, 0) to (0, -2, 0).
        Press("btnRotate")
        Assert.Equal({0.0, -2, 0}, Point(1))
        Press("btnAutoScale")
        Assert.Equal(1000.0, Math.Round(mesh.MaxSize, 6))
        Part(panel, "aprecision").Precision = 0
        mesh.Points(0)(0) = 0.4
        ' With precision 0, rounding turns 0.4 into 0.
        Press("btnRound")
        Assert.Equal(0.0, mesh.Points(0)(0))
        ' Removing unused vertices drops the fifth, leaving four.
        Press("btnRemoveUnused")
        Assert.Equal(4, mesh.Points.Count)
        ' No error event happened during any of these operations.
        Assert.Equal({"started", "completed"}, events.Distinct())
    End Sub

    <Fact>
    Sub OneClickOperations_WithoutAManipulatorRaiseTheError()
        ' Without joining, no manipulator is set; the operation still raises started and completed
        ' around the error.
        panel.SingleTransformMode = False
        Press("btnFlipX")
        Assert.Equal({"started", "error: Unable to Perform Transformation because the Transformer Object is set to Nothing.", "completed"}, events)
        events.Clear()
        ' The ripple button sits on its tab, which must be shown first for Press.
        Click(Part(panel, "imgAdjEffectTabRipple"))
        Press("btnAdjRipple")
        Assert.Equal({"started", "error: Unable to Perform Transformation because the RippleMesh Object is set to Nothing.", "completed"}, events)
        ' After a failed operation the cursor is back to default and the buttons are enabled
        ' again.
        Assert.Equal(Cursors.Default, form.Cursor)
        Assert.True(Part(panel, "btnFlipX").Enabled)
    End Sub

    <Fact>
    Sub SingleTransform_BuildsOneMatrixFromTheEnabledSectionsAndUndoes()
        Join()
        ' Turns flip X on; the shift section is then switched off, so its values are ignored on
        ' the first transform.
        Click(Part(Part(panel, "bFlipX"), "swOnOff"))
        Part(Part(panel, "shift"), "txtValue1").Text = "1"
        Part(Part(panel, "shift"), "txtValue2").Text = "5"
        ' Each section starts enabled and its picture shows it checked until it is clicked off.
        Assert.Same(Part(panel, "tinycheckon").Image, Part(panel, "lenabled2").Image)
        Click(Part(panel, "lenabled2"))
        Assert.Same(Part(panel, "tinycheckoff").Image, Part(panel, "lenabled2").Image)
        Part(panel, "aprecision").Precision = 1
        Part(Part(panel, "scaleo"), "txtValue2").Text = "0.25"
        Press("btnTransform")
        ' From (2, 4, 0): x flips to -2 and y scales by 0.25 to 1, the shift being off.
        Assert.Equal({-2.0, 1, 0}, Point(2))
        Press("btnUndo")
        Assert.Equal({2.0, 4, 0}, Point(2))
        Click(Part(panel, "lenabled2"))
        Press("btnTransform")
        ' With the shift on again: the flip gives -2 + 1 = -1, and 4 × 0.25 + 5 = 6, so scaling
        ' comes before shifting.
        Assert.Equal({-1.0, 6, 0}, Point(2))
        ' A shift typed back to 0 is not applied again.
        Part(Part(panel, "shift"), "txtValue1").Text = "0"
        Part(Part(panel, "shift"), "txtValue2").Text = "0"
        Press("btnTransform")
        ' From (-1, 6, 0): the flip gives 1 and 6 × 0.25 = 1.5, with no shift added.
        Assert.Equal({1.0, 1.5, 0}, Point(2))
    End Sub

    <Fact>
    Sub EffectTabs_CloneRippleScaleRotateArbitraryRotationAndCustomMatrix()
        Join()
        Click(Part(panel, "imgAdjEffectTabRipple"))
        ' Only the chosen tab's panel is visible.
        Assert.True(Part(panel, "pAdjEffectRipple").Visible)
        Assert.False(Part(panel, "pAdjEffectClone").Visible)
        Part(panel, "txtAdjRippleWaveLength").Text = "8"
        Part(panel, "txtAdjRippleAmplitude").Text = "2"
        Press("btnAdjRipple")
        ' Wavelength 8 and amplitude 2 move point 1 from (2, 0, 0) to (2, 2, 0).
        Assert.Equal({2.0, 2, 0}, Point(1))
        Assert.Equal(Cursors.Default, form.Cursor)
        Click(Part(panel, "imgAdjEffectTabArbRot"))
        Part(Part(panel, "ArbRotateAxis"), "txtValue3").Text = "1"
        Part(panel, "ArbRotateAmount").Text = CStr(Math.PI / 2)
        Press("btnArbRotate")
        ' A turn of π/2 radians about z takes (2, 2, 0) to (-2, 2, 0).
        Assert.Equal({-2.0, 2, 0}, Point(1))
        Click(Part(panel, "imgAdjEffectTabSRot"))
        Part(Part(panel, "ScaleRotationAxis"), "txtValue3").Text = "1"
        Part(panel, "ScaleRotationAmount").Text = CStr(Math.PI / 2)
        Part(Part(panel, "ScaleRotationScale"), "txtValue2").Text = "3"
        Press("btnScaleRotate")
        ' Net effect here: x triples from -2 to -6 while y stays 2.
        Assert.Equal({-6.0, 2, 0}, Point(1))
        Click(Part(panel, "imgAdjEffectTabMatrix"))
        Part(panel, "Matrix1d").Text = "10"
        Press("btnMatrix")
        ' 10 in Matrix1d moves x by 10, from -6 to 4; the undo below reverses it.
        Assert.Equal({4.0, 2, 0}, Point(1))
        Press("btnUndo")
        Assert.Equal({-6.0, 2, 0}, Point(1))
        Click(Part(panel, "imgAdjEffectTabClone"))
        For Each n In {"txtValue1", "txtValue2", "txtValue3"}
            Part(Part(panel, "cshift"), n).Text = "1"
        Next
        Part(Part(panel, "cscale"), "txtValue1").Text = "2"
        Press("btnClone")
        ' Cloning copies every vertex, the unused one included, so 5 points become 10.
        Assert.Equal(10, mesh.Points.Count)
        ' Point 6 is the copy of point 1: x scales by 2 then shifts by 1, -6 × 2 + 1 = -11, and y
        ' and z shift by 1 to 3 and 1.
        Assert.Equal({-11.0, 3, 1}, Point(6))
        ' Reset Matrix asks first; Yes puts the identity back.
        Click(Part(panel, "imgAdjEffectTabMatrix"))
        Assert.Equal("Reset Matrix", Answering(DialogResult.Yes, Sub() Press("btnMatrixReset")).Text)
        ' The reset identity has 0 in the Matrix1d entry, undoing the 10 typed earlier.
        Assert.Equal("0", Part(panel, "Matrix1d").Text)
    End Sub

    <Fact>
    Sub InputChecks_AnInputInErrorDisablesItsButtons()
        Join()
        Dim x = Part(Part(panel, "scaleo"), "txtValue1")
        ' 0 in the scale's x field is an error that disables both the scale button and the single
        ' transform button; 2 enables them again.
        x.Text = "0"
        Assert.False(Part(panel, "btnScale").Enabled)
        Assert.False(Part(panel, "btnTransform").Enabled)
        x.Text = "2"
        Assert.True(Part(panel, "btnScale").Enabled)
        Assert.True(Part(panel, "btnTransform").Enabled)
        ' A wavelength of 0 disables the ripple button in the same way.
        Part(panel, "txtAdjRippleWaveLength").Text = "0"
        Assert.False(Part(panel, "btnAdjRipple").Enabled)
        Part(panel, "txtAdjRippleWaveLength").Text = "10"
        Assert.True(Part(panel, "btnAdjRipple").Enabled)
        ' An operation leaves the buttons of inputs in error disabled, and a letter in one tab's
        ' amount does not stop the other buttons.
        panel.SingleTransformMode = False
        x.Text = "0"
        Part(panel, "ArbRotateAmount").Text = "a"
        Part(panel, "ScaleRotationAmount").Text = "b"
        Press("btnFlipX")
        Assert.Equal({-2.0, 0, 0}, Point(1))
        ' After the flip the buttons whose inputs are in error stay disabled, each judged by its
        ' own input, while the shift button stays enabled.
        Assert.False(Part(panel, "btnScale").Enabled)
        Assert.False(Part(panel, "btnArbRotate").Enabled)
        Assert.False(Part(panel, "btnScaleRotate").Enabled)
        Assert.True(Part(panel, "btnShift").Enabled)
    End Sub

    <Fact>
    Sub Surface_ModeHelpHeightCloseSettingsAndPassedOnErrors()
        Join()
        panel.SingleTransformMode = False
        ' In one-click mode pButtons1 shows and btnTransform is hidden; single mode hides
        ' pButtons1.
        Assert.True(Part(panel, "pButtons1").Visible)
        Assert.False(Part(panel, "btnTransform").Visible)
        panel.SingleTransformMode = True
        Assert.False(Part(panel, "pButtons1").Visible)
        ' Clicking the mode switch turns single mode off.
        Click(Part(Part(panel, "bSingleTransform"), "swOnOff"))
        Assert.False(panel.SingleTransformMode)
        panel.SingleTransformMode = True
        Assert.False(Part(panel, "pButtons1").Visible)
        panel.HelpKeyword = "mesh"
        panel.HelpNamespace = "help.chm"
        ' The help button shows once keyword and namespace are both set.
        Assert.True(Part(panel, "btnAdjObjHelp").Visible)
        panel.PanelHeight = 200
        Assert.Equal(200, panel.Height)
        Dim sett As New ObjMesh.CloneSettings
        Part(Part(panel, "cshift"), "txtValue2").Text = "7"
        ' GetCloneSettings copies the clone shift inputs into the settings object passed in.
        panel.GetCloneSettings(sett)
        Assert.Equal(7.0, sett.CloneOffset.Y)
        ' The main scale is kept in the adjustment settings.
        Part(Part(panel, "scaleo"), "txtValue1").Text = "3"
        Assert.Equal(3.0, panel.GetAdjustmentSettings(New ObjMesh.MeshAdjustmentSettings).Scale.X)
        ' A new mesh has nothing to undo: its error passes through to the panel.
        Part(Part(panel, "shift"), "txtValue1").Text = "1"
        Press("btnTransform")
        ' GetTempFileName creates an empty file, so this mesh has no points and no transformation
        ' history.
        Dim other = ObjMesh.Mesh.Load(IO.Path.GetTempFileName())
        panel.meshTransformer = other
        events.Clear()
        Press("btnUndo")
        Assert.Contains("error: There is no transformation to undo.", events)
        Press("btnCloseObjAdj")
        ' Closing hides the panel.
        Assert.False(panel.Visible)
    End Sub
End Class
