' Turns button clicks on a mesh adjustment panel into calls on transformer, cloner and rippler
' objects, and brackets each call with start, error and completion events. Every action runs in
' the same order: BeforeAnyAdjustment sets the wait cursor, disables buttons, copies panel inputs
' into the matching settings object and raises the started event. Then the operation is called on
' the interface object. AfterAnyAdjustment then restores the cursor and buttons and raises the
' completed event. When the needed object is Nothing, NoTransformerInterfaceError raises the error
' event first, and the completed event still follows. Option Compare Text makes every string
' comparison and Select Case on text here case-insensitive.
Option Compare Text
Imports VOBJLibInterfaces
Partial Public Class MeshAdjustmentPanel
    Inherits System.Windows.Forms.UserControl

#Region " Main Transform Panel - Dialog Event-Raising Handler for All Transformation Actions "

    ''' <summary>
    ''' Callers pass the clicked control as sender; without it, no settings are pushed, no button is
    ''' disabled and the started event carries no AttributeTypes entry.
    ''' </summary>
    Private Sub BeforeAnyAdjustment(Optional ByVal msg As String = "", Optional ByVal sender As Object = Nothing)
        ' Prepare to do whatever
        Me.ParentForm.Cursor = Cursors.WaitCursor
        ' Buttons are disabled before the started event is raised, so a second click cannot start
        ' another operation while this one runs on the UI thread.
        DisableButtons()

        ' Raise the TransformationStarted event 
        Dim e As New VOBJLibInterfaces.StartEventArgs

        ' The sender is found in m_ButtonList by Name rather than by reference, so the match
        ' ignores case because of Option Compare Text.
        If sender IsNot Nothing Then
            Dim i, n As Integer
            n = m_ButtonList.Count - 1
            For i = 0 To n
                If m_ButtonList.Item(i).Name = (sender.name) Then
                    ' The matching button's Tag goes to listeners as "AttributeTypes", so they can
                    ' tell which kind of operation is starting.
                    e.Add("AttributeTypes", GetType(String), m_ButtonList.Item(i).Tag)
                    ' set the settings we need for this type
                    ' The current panel inputs are pushed into the matching settings object before
                    ' the operation runs, so it uses what is on screen. Tags without a case push
                    ' nothing.
                    Select Case m_ButtonList.Item(i).Tag
                        Case "MeshClone"
                            If meshCloner IsNot Nothing Then meshCloner.CloneSettings = GetCloneSettings(meshCloner.CloneSettings)

                        Case "MeshRipple"
                            If rippler IsNot Nothing Then rippler.RippleSettings = GetRippleSettings(rippler.RippleSettings)

                        Case "MeshAdjust"
                            If transformer IsNot Nothing Then transformer.Settings = GetAdjustmentSettings(transformer.Settings)

                    End Select
                End If
            Next
            ' Only the clicked control is disabled here; sender is used late-bound, so any object
            ' with an Enabled member is accepted.
            sender.enabled = False
        End If

        ' Listeners receive the started event after the settings above are in place, so they see
        ' the values the operation will use.
        RaiseEvent TransformationStartedEventHandler(Me, e)

        If msg <> "" And messenger IsNot Nothing Then messenger.AddInfo(msg)
        ' Pumps pending window messages so the wait cursor and the status message are drawn before
        ' the operation blocks the UI thread.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' opt picks the transformer call by its text, case-insensitively; text matching no case still
    ''' raises both the started and completed events but does nothing between them.
    ''' </summary>
    Public Sub DoWhat(ByVal opt As String, ByVal msg As String, Optional ByVal sender As Object = Nothing)
        ' The message gets a trailing "..." so the status line reads as work in progress.
        BeforeAnyAdjustment(msg & "...", sender)
        If transformer IsNot Nothing Then
            Select Case LCase(opt)
                Case "flip x" : transformer.FlipX()
                Case "flip y" : transformer.FlipY()
                Case "flip z" : transformer.FlipZ()
                Case "ctr x" : transformer.CenterX()
                Case "ctr y" : transformer.CenterY()
                Case "ctr z" : transformer.CenterZ()
                ' Both one-space and two-space spellings of the centre-all text are accepted.
                Case "ctr all", "ctr  all" : transformer.CenterAll()
            End Select
        Else
            ' Code 1 selects the message about the Transformer object.
            NoTransformerInterfaceError(1, "DoWhat - " & opt)
        End If
        AfterAnyAdjustment(sender)
    End Sub

    ''' <summary>
    ''' The three factors go to the transformer unchanged; btnScale_Click repeats one value for
    ''' proportional scaling.
    ''' </summary>
    Public Sub ScaleObject(ByVal lx As Double, ByVal ly As Double, ByVal lz As Double, Optional ByVal sender As Object = Nothing)
        ' just a switch between me and the transformer interface
        BeforeAnyAdjustment("Scaling Object ", sender)
        If transformer IsNot Nothing Then
            transformer.ScaleObject(lx, ly, lz)
        Else
            NoTransformerInterfaceError(1, "ScaleObject")
        End If
        AfterAnyAdjustment(sender)
    End Sub

    Public Sub ShiftObject(ByVal lx As Double, ByVal ly As Double, ByVal lz As Double, Optional ByVal sender As Object = Nothing)
        ' just a switch between me and the transformer interface
        BeforeAnyAdjustment("Shifting Object ", sender)
        If transformer IsNot Nothing Then
            transformer.ShiftObject(lx, ly, lz)
        Else
            NoTransformerInterfaceError(1, "ShiftObject")
        End If
        AfterAnyAdjustment(sender)
    End Sub

    Public Sub RotateObject(ByVal lx As Double, ByVal ly As Double, ByVal lz As Double, Optional ByVal sender As Object = Nothing)
        ' just a switch between me and the transformer interface
        BeforeAnyAdjustment("Rotating Object ", sender)
        If transformer IsNot Nothing Then
            transformer.RotateObject(lx, ly, lz)
        Else
            NoTransformerInterfaceError(1, "RotateObject")
        End If
        AfterAnyAdjustment(sender)
    End Sub

    ''' <summary>
    ''' lx, ly, lz are the offset and nx, ny, nz the scale for the clone; btnClone_Click fills them
    ''' from the cshift and cscale inputs.
    ''' </summary>
    Public Sub CloneObject(ByVal lx As Double, ByVal ly As Double, ByVal lz As Double, ByVal nx As Double, ByVal ny As Double, ByVal nz As Double, Optional ByVal sender As Object = Nothing)
        BeforeAnyAdjustment("Cloning Object ...", sender)
        ' Cloning needs the cloner object, not the transformer, so a missing cloner reports error
        ' code 2.
        If cloner IsNot Nothing Then
            cloner.CloneObject(lx, ly, lz, nx, ny, nz)
        Else
            NoTransformerInterfaceError(2, "CloneObject")
        End If
        AfterAnyAdjustment(sender)
    End Sub

    Public Sub RemoveUnused(Optional ByVal sender As Object = Nothing)
        BeforeAnyAdjustment("Remove Unused Colors and Points.. ", sender)
        If transformer IsNot Nothing Then
            transformer.RemoveUnused()
        Else
            NoTransformerInterfaceError(1, "RemoveUnused")
        End If
        ' An extra message pump after removal lets the UI catch up before buttons are re-enabled
        ' and the completed event is raised.
        Application.DoEvents()
        AfterAnyAdjustment(sender)
    End Sub

    Public Sub AutoScaleObject(Optional ByVal sender As Object = Nothing)
        BeforeAnyAdjustment("Auto-Scaling Object ...", sender)
        If transformer IsNot Nothing Then
            ' The two numbers are passed to the transformer as they stand; this panel gives them
            ' no other meaning.
            transformer.AutoScaleObject(100, 1000)
        Else
            NoTransformerInterfaceError(1, "AutoScaleObject")
        End If
        AfterAnyAdjustment(sender)
    End Sub

    Public Sub RoundDataPoints(ByVal lx As Integer, Optional ByVal sender As Object = Nothing)
        ' The square-bracket tags in the message are markup for the messenger's display.
        BeforeAnyAdjustment("Round to [b]" & lx & "[/b] digtis ... ", sender)
        If transformer IsNot Nothing Then
            transformer.RoundDataPoints(lx)
        Else
            NoTransformerInterfaceError(1, "RoundDataPoints")
        End If
        AfterAnyAdjustment(sender)
    End Sub

    ''' <summary>
    ''' which picks the message: 1 for the transformer, 2 for the cloner, 3 for the rippler. Any
    ''' other value adds no Message entry. t, when not empty, is added as "Source" so listeners know
    ''' which action failed.
    ''' </summary>
    Private Sub NoTransformerInterfaceError(ByVal which As Integer, Optional ByVal t As String = "")
        ' bomb out, cause by something which has occured
        Dim e As New VOBJLibInterfaces.StartEventArgs
        ' Add a message to this event that something needs to be checked 
        Select Case which
            Case 1 : e.Add("Message", GetType(String), "Unable to Perform Transformation because the Transformer Object is set to Nothing.")
            Case 2 : e.Add("Message", GetType(String), "Unable to Perform Transformation because the CloneMesh Object is set to Nothing.")
            Case 3 : e.Add("Message", GetType(String), "Unable to Perform Transformation because the RippleMesh Object is set to Nothing.")
        End Select
        If t <> "" Then e.Add("Source", GetType(String), t)
        ' Buttons and cursor are restored here because the operation never ran, and listeners may
        ' react to the error event before the caller's AfterAnyAdjustment.
        EnableButtons()
        Me.ParentForm.Cursor = Cursors.Default
        RaiseEvent TransformationErrorEventHandler(Me, e)
    End Sub

    ''' <summary>
    ''' Runs after success and after failure alike, so every started event is matched by a completed
    ''' event.
    ''' </summary>
    Private Sub AfterAnyAdjustment(Optional ByVal sender As Object = Nothing)
        Dim e As New VOBJLibInterfaces.StartEventArgs
        EnableButtons()
        Me.ParentForm.Cursor = Cursors.Default
        RaiseEvent TransformationCompletedEventHandler(Me, e)
    End Sub

    Private Sub btnRemoveUnused_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveUnused.Click
        RemoveUnused(sender)
    End Sub

    ''' <summary>
    ''' One handler serves all seven flip and centre buttons. The button's text selects the
    ''' operation in DoWhat, and its tooltip becomes the status message.
    ''' </summary>
    Private Sub FlipCenter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFlipX.Click, btnFlipY.Click, btnFlipZ.Click, btnCenterX.Click, btnCenterY.Click, btnCenterZ.Click, btnCenterAll.Click
        DoWhat(sender.text, ToolTip1.GetToolTip(sender), sender)
    End Sub

    Private Sub btnClone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClone.Click
        ' Per-axis clone scale is the default. With Prop set, the single Scale value replaces all
        ' three, so Scale 2 gives (2, 2, 2).
        Dim x As Double = cscale.X
        Dim y As Double = cscale.Y
        Dim z As Double = cscale.Z
        If cscale.Prop Then
            x = cscale.Scale
            y = cscale.Scale
            z = cscale.Scale
        End If

        CloneObject(cshift.X, cshift.Y, cshift.Z, x, y, z, sender)
    End Sub

    Private Sub btnShift_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShift.Click
        ShiftObject(shift.X, shift.Y, shift.Z, sender)
    End Sub

    Private Sub btnScale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnScale.Click
        ' With Prop set, the one Scale value is used on every axis; otherwise the separate X, Y
        ' and Z factors are used.
        If scaleo.Prop = True Then
            ScaleObject(scaleo.Scale, scaleo.Scale, scaleo.Scale, sender)
        Else
            ScaleObject(scaleo.X, scaleo.Y, scaleo.Z, sender)
        End If
    End Sub

    Private Sub btnAutoScale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAutoScale.Click
        AutoScaleObject(sender)
    End Sub

    Private Sub btnRotate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRotate.Click
        RotateObject(rotate.XAngle, rotate.YAngle, rotate.ZAngle, sender)
    End Sub

    ''' <summary>
    ''' The Round button and a click on the precision control itself both round to the precision now
    ''' shown.
    ''' </summary>
    Private Sub precision_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRound.Click, aprecision.Click
        RoundDataPoints(aprecision.Precision, sender)
    End Sub
#End Region

#Region " Ripple Tab "

    Private Sub btnAdjRipple_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdjRipple.Click
        ' No sender is passed, so no button is disabled and no settings are pushed from the panel;
        ' the text boxes below are copied in directly instead.
        Me.BeforeAnyAdjustment("Ripple Mesh " & " - WaveLength: [i]" & Me.txtAdjRippleWaveLength.Text & "[/i], Amplitude: [i]" & Me.txtAdjRippleAmplitude.Text & "[/i], Shift: [i]" & Me.txtAdjRippleShift.Text & "[/i], Axis: [i]" & Me.lstAdjRippleAxis.Text & "[/i]")
        ' An axis text matching none of the cases leaves the Y-axis default in place.
        Dim i As Integer = eMeshAxis.eY_Axis
        ' An axis text that matches none of the cases keeps the default, the Y axis.
        Select Case Me.lstAdjRippleAxis.Text
            Case "X-Axis" : i = eMeshAxis.eX_Axis
            Case "Y-Axis" : i = eMeshAxis.eY_Axis
            Case "Z-Axis" : i = eMeshAxis.eZ_Axis
        End Select
        If Me.rippler IsNot Nothing Then
            ' Text box values are assigned straight to the settings, relying on VB's implicit
            ' conversion from string.
            rippler.RippleSettings.Amplitude = Me.txtAdjRippleAmplitude.Text
            rippler.RippleSettings.WaveLength = Me.txtAdjRippleWaveLength.Text
            rippler.RippleSettings.Shift = Me.txtAdjRippleShift.Text
            rippler.RippleSettings.Axis = i
            rippler.RippleMesh()
        Else
            ' Code 3 reports the missing ripple object. AfterAnyAdjustment below still raises the
            ' completed event.
            NoTransformerInterfaceError(3, "RippleMesh")
        End If
        AfterAnyAdjustment(sender)

    End Sub
#End Region

#Region " Matrix Builder Panel "
    ''' <summary>
    ''' Builds one combined matrix from the enabled stages (flip, centre, shift, rotate, scale,
    ''' round), whose flags are lEnabledTransVal(0) to (5). It applies the matrix only when some
    ''' stage actually changes the mesh, or when rounding is enabled with a precision other than -1.
    ''' </summary>
    Private Sub Transform_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTransform.Click
        If Not matrixbuilder Is Nothing Then
            ' Neutral values: a factor of 1 leaves an axis unflipped and an offset of 0 leaves it
            ' uncentred, so disabled stages add nothing.
            Dim flipx As Double = 1
            Dim flipy As Double = 1
            Dim flipz As Double = 1
            Dim ctrx As Double = 0
            Dim ctry As Double = 0
            Dim ctrz As Double = 0
            Dim lTransform As Boolean = False

            If lEnabledTransVal(0) Then
                ' A checked flip turns into a factor of -1, which is folded into the scale after
                ' the scale stage.
                If bFlipX.Checked Then flipx = -1 Else flipx = 1
                If bFlipY.Checked Then flipy = -1 Else flipy = 1
                If bFlipZ.Checked Then flipz = -1 Else flipz = 1
                If flipx <> 1 Or flipy <> 1 Or flipz <> 1 Then lTransform = True
            End If
            If lEnabledTransVal(1) Then
                If Not objinfo Is Nothing Then
                    ' The offsets come from objinfo's CenterOffset. Unchecked axes are zeroed
                    ' unless Center All is set, so an offset of (5, -3, 2) with only X checked
                    ' becomes (5, 0, 0).
                    ctrx = objinfo.CenterOffset.X
                    ctry = objinfo.CenterOffset.Y
                    ctrz = objinfo.CenterOffset.Z
                    If Not bCenterAll.Checked Then
                        If Not bCenterX.Checked Then ctrx = 0
                        If Not bCenterY.Checked Then ctry = 0
                        If Not bCenterZ.Checked Then ctrz = 0
                    End If
                End If
                ' Center is assigned whenever this stage is enabled, even when all offsets are
                ' zero, such as when objinfo is Nothing.
                matrixbuilder.Center = matrixbuilder.BuildVector(ctrx, ctry, ctrz)
                If ctrx <> 0 Or ctry <> 0 Or ctrz <> 0 Then lTransform = True
            End If
            If lEnabledTransVal(2) Then
                ' Translate is assigned only for a non-zero shift; otherwise the builder keeps
                ' whatever Translate it already holds.
                If shift.X <> 0 Or shift.Y <> 0 Or shift.Z <> 0 Then
                    lTransform = True
                    matrixbuilder.Translate = matrixbuilder.BuildVector(shift.X, shift.Y, shift.Z)
                End If
            End If
            If lEnabledTransVal(3) Then
                If rotate.XAngle <> 0 Or rotate.YAngle <> 0 Or rotate.ZAngle <> 0 Then lTransform = True
                ' The angles are always copied when this stage is enabled, but only a non-zero
                ' angle marks the transform as needed.
                matrixbuilder.RotateX = rotate.XAngle
                matrixbuilder.RotateY = rotate.YAngle
                matrixbuilder.RotateZ = rotate.ZAngle
            End If

            If lEnabledTransVal(4) Then
                Dim lscale As Double
                If scaleo.Auto Then
                    If Not objinfo Is Nothing Then
                        If objinfo.MaxSize > 0 Then
                            ' Auto scale sizes the object so its largest extent becomes 1000: a
                            ' MaxSize of 250 gives a factor of 4. A MaxSize of 0 or less is
                            ' skipped, which also avoids dividing by zero.
                            lscale = 1000 / objinfo.MaxSize
                            If lscale <> 1 Then lTransform = True
                            matrixbuilder.Scale = matrixbuilder.BuildVector(lscale, lscale, lscale)
                        End If
                    End If
                Else
                    If scaleo.Prop Then
                        If scaleo.Scale <> 1 Then lTransform = True
                        matrixbuilder.Scale = matrixbuilder.BuildVector(scaleo.Scale, scaleo.Scale, scaleo.Scale)
                    Else
                        If scaleo.X <> 1 Or scaleo.Y <> 1 Or scaleo.Z <> 1 Then lTransform = True
                        matrixbuilder.Scale = matrixbuilder.BuildVector(scaleo.X, scaleo.Y, scaleo.Z)
                    End If
                End If
            End If
            ' Flips are applied by negating the matching scale component. A scale of (2, 2, 2)
            ' with only X flipped becomes (-2, 2, 2).
            matrixbuilder.Scale.X *= flipx
            matrixbuilder.Scale.Y *= flipy
            matrixbuilder.Scale.Z *= flipz
            ' A precision of -1 means no rounding, so rounding alone starts a run only when the
            ' round stage is enabled and the precision is not -1.
            If lTransform Or (lEnabledTransVal(5) And aprecision.Precision <> -1) Then
                BeforeAnyAdjustment("Matrix Transformation.", sender)
                If Me.transformer IsNot Nothing Then
                    transformer.TransformObject(matrixbuilder.Build)
                    ' Undo becomes available only after a matrix has actually been applied.
                    Me.btnUndo.Enabled = True
                    If messenger IsNot Nothing Then messenger.AddDebug("transform click")
                Else
                    NoTransformerInterfaceError(1, "MatrixTransformation")
                End If
                If lEnabledTransVal(5) Then
                    ' round to desired precision
                    If aprecision.Precision <> -1 Then
                        ' RoundDataPoints brackets itself with its own Before and After calls.
                        ' This nested pair re-enables the buttons and raises a completed event
                        ' before the outer AfterAnyAdjustment runs.
                        RoundDataPoints(aprecision.Precision, sender)
                    End If
                End If
                AfterAnyAdjustment(sender)
            Else
                ' Nothing is applied and no events are raised; the user only gets a message.
                If messenger IsNot Nothing Then messenger.AddInfo("Nothing to do here.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Undo is disabled again after one undo, so only the latest matrix transformation can be
    ''' reverted from this button.
    ''' </summary>
    Private Sub Undo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        BeforeAnyAdjustment("[i]Undo Matrix Transformation[/i]", sender)
        If messenger IsNot Nothing Then messenger.AddDebug("undo click")
        If transformer IsNot Nothing Then
            transformer.UndoTransformObject()
            Me.btnUndo.Enabled = False
        Else
            NoTransformerInterfaceError(1, "UndoTransform")
        End If
        AfterAnyAdjustment(sender)
    End Sub
    ''' <summary>
    ''' The axis is built by the matrix builder, so nothing runs, and no events are raised, while
    ''' matrixbuilder is Nothing.
    ''' </summary>
    Private Sub btnArbRotate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArbRotate.Click
        If Not matrixbuilder Is Nothing Then
            BeforeAnyAdjustment("Arbitrary Rotation by [b]" & ArbRotateAmount.Text & "[/b] on Rotation Axis x/y/z: [b]" & ArbRotateAxis.X & "," & ArbRotateAxis.Y & "," & ArbRotateAxis.Z & "[/b] ...", sender)
            If Me.transformer IsNot Nothing Then
                ' The rotation amount is passed as the text box's text, relying on implicit
                ' conversion.
                transformer.RotateObjectArbitraryAxis(matrixbuilder.BuildVector(ArbRotateAxis.X, ArbRotateAxis.Y, ArbRotateAxis.Z), ArbRotateAmount.Text)
            Else
                NoTransformerInterfaceError(1, "ArbRotate")
            End If
            AfterAnyAdjustment(sender)
        End If
    End Sub
    Private Sub btnScaleRotate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnScaleRotate.Click
        If Not matrixbuilder Is Nothing Then
            BeforeAnyAdjustment("Scale Rotate by [b]" & ScaleRotationAmount.Text & "[/b] on Rotation Axis x/y/z: [b]" & ScaleRotationAxis.X & "," & ScaleRotationAxis.Y & "," & ScaleRotationAxis.Z & "[/b] over Scale Vector: [b]" & ScaleRotationScale.X & "," & ScaleRotationScale.Y & "," & ScaleRotationScale.Z & "[/b] ...", sender)
            If Me.transformer IsNot Nothing Then
                ' The scale vector is passed first and the rotation axis second, followed by the
                ' amount as text.
                transformer.ScaleRotateObject(matrixbuilder.BuildVector(ScaleRotationScale.X, ScaleRotationScale.Y, ScaleRotationScale.Z), matrixbuilder.BuildVector(ScaleRotationAxis.X, ScaleRotationAxis.Y, ScaleRotationAxis.Z), ScaleRotationAmount.Text)
            Else
                NoTransformerInterfaceError(1, "ScaleRotate")
            End If
            AfterAnyAdjustment(sender)

        End If
    End Sub
    Private Sub btnMatrix_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMatrix.Click
        If Not matrixbuilder Is Nothing Then
            ' just a switch between me and the transformer interface
            BeforeAnyAdjustment("Apply Custom Transformation Matrix.", sender)
            If Me.transformer IsNot Nothing Then
                ' The sixteen text boxes fill four rows of four values each, row by row, to form
                ' the custom matrix.
                transformer.TransformObject(matrixbuilder.BuildMatrix( _
                                                    matrixbuilder.BuildVectrix(Matrix1a.Text, Matrix1b.Text, Matrix1c.Text, Matrix1d.Text), _
                                                    matrixbuilder.BuildVectrix(Matrix2A.Text, Matrix2B.Text, Matrix2C.Text, Matrix2D.Text), _
                                                    matrixbuilder.BuildVectrix(Matrix3A.Text, Matrix3B.Text, Matrix3C.Text, Matrix3D.Text), _
                                                    matrixbuilder.BuildVectrix(Matrix4A.Text, Matrix4B.Text, Matrix4C.Text, Matrix4D.Text)))
                Me.btnUndo.Enabled = True
            Else
                NoTransformerInterfaceError(1, "CustomMatrix")
            End If
            AfterAnyAdjustment(sender)
        End If
    End Sub
    ''' <summary>
    ''' sender.tag is the stage index into the three parallel arrays lEnabledTransVal,
    ''' lEnabledTransPic and lEnabledTransLab, so the tag must be a valid index into all three. Each
    ''' click flips that stage between enabled and disabled.
    ''' </summary>
    Private Sub lenabledtrans_click(ByVal sender As Object, ByVal e As System.EventArgs)
        'see if this is enabled now, or disabled
        If lEnabledTransVal(sender.tag) Then
            lEnabledTransVal(sender.tag) = False
            ' When a stage is disabled, the off check image is shown and the stage's label is made
            ' visible and raised above its sibling controls.
            lEnabledTransPic(sender.tag).Image = tinycheckoff.Image
            lEnabledTransLab(sender.tag).Visible = True
            lEnabledTransLab(sender.tag).Enabled = True
            lEnabledTransLab(sender.tag).BringToFront()
        Else
            lEnabledTransVal(sender.tag) = True
            lEnabledTransPic(sender.tag).Image = tinycheckon.Image
            lEnabledTransLab(sender.tag).Visible = False
            lEnabledTransLab(sender.tag).Enabled = False
        End If
    End Sub

#End Region

#Region " Some Other Type Shit "
    ''' <summary>
    ''' Checking Center All saves the X, Y and Z check states in each box's Tag, forces all three on
    ''' and locks them. Unchecking unlocks them and restores the saved states, so X-only returns as
    ''' X-only.
    ''' </summary>
    Private Sub CenterAllSwitch(ByVal sender As Object, ByVal bchecked As Boolean) Handles bCenterAll.CheckedChanged
        ' this is checked or unchecked
        If bchecked Then
            'set these value to be checked
            If bCenterX.Enabled Then
                ' The Enabled test keeps a repeated checked signal from overwriting the saved
                ' states with the forced all-true values.
                bCenterX.Tag = bCenterX.Checked
                bCenterY.Tag = bCenterY.Checked
                bCenterZ.Tag = bCenterZ.Checked
                bCenterX.Checked = True
                bCenterY.Checked = True
                bCenterZ.Checked = True
                bCenterX.Enabled = False
                bCenterY.Enabled = False
                bCenterZ.Enabled = False
            End If
        Else
            'set the value back to what it was, and enable them
            If Not bCenterX.Enabled Then
                bCenterX.Enabled = True
                bCenterY.Enabled = True
                bCenterZ.Enabled = True
                bCenterX.Checked = bCenterX.Tag
                bCenterY.Checked = bCenterY.Tag
                bCenterZ.Checked = bCenterZ.Tag
            End If
        End If
    End Sub
#End Region


End Class
