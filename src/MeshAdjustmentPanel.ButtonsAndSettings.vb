' Keeps a mesh-adjustment user control's buttons, hover styling, tooltips and help in step with
' its input controls, and copies values between those controls and clone, ripple and
' mesh-adjustment settings objects. Each input raises an error-status event that
' AdjObjErrStatusChanged turns into the enabled state of the button that input feeds.
' EnableButtons switches every listed button on and then replays that check, so inputs in error
' keep their buttons off. TransStarted and TransFinished share the TransformationCompleted flag,
' so each start or finish disables or enables the buttons and raises its event once. The Get
' methods fill a caller-supplied settings object and return it, and the Set methods copy the same
' values back into the controls.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VOBJLibInterfaces
Partial Public Class MeshAdjustmentPanel
	Inherits System.Windows.Forms.UserControl


    Public Sub DisableButtons()
        Dim i As Integer
        For i = 0 To m_ButtonList.Count - 1
            m_ButtonList.Item(i).Enabled = False
        Next
        ' Records that the buttons were switched off as a group, as opposed to being disabled by
        ' input errors; EnableButtons clears it.
        m_ButtonsDisabled = True
    End Sub

    Public Sub EnableButtons()
        Dim i As Integer
        ' Every button in m_ButtonList is enabled, then the error check of each group of inputs
        ' disables again the buttons whose inputs are in error.
        For i = 0 To m_ButtonList.Count - 1
            m_ButtonList.Item(i).Enabled = True
        Next
        ' One input per group is enough here, because for grouped senders AdjObjErrStatusChanged
        ' rechecks every member of the group. For example, cshift also covers cscale, and Matrix1a
        ' covers all sixteen matrix cells. Each call also recomputes btnTransform.
        AdjObjErrStatusChanged(scaleo, scaleo.isError)
        AdjObjErrStatusChanged(rotate, rotate.isError)
        AdjObjErrStatusChanged(shift, shift.isError)
        AdjObjErrStatusChanged(cshift, cshift.isError)
        AdjObjErrStatusChanged(txtAdjRippleShift, txtAdjRippleShift.isError)
        AdjObjErrStatusChanged(ScaleRotationAmount, ScaleRotationAmount.isError)
        AdjObjErrStatusChanged(ArbRotateAmount, ArbRotateAmount.isError)
        AdjObjErrStatusChanged(Matrix1a, Matrix1a.isError)
        m_ButtonsDisabled = False
    End Sub

    Private Sub lenabledtrans_mouseenter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hover highlight: alpha 128 gives a half-transparent grey over whatever lies behind the
        ' control.
        sender.backcolor = Color.FromArgb(128, 128, 128, 128)
    End Sub

    Private Sub lenabledtrans_mouseleave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = Color.Transparent
    End Sub

    Private Sub ModeChange(ByVal sender As Object, ByVal bChecked As Boolean) Handles bSingleTransform.CheckedChanged
        ' Handles a custom CheckedChanged event that passes the new checked state instead of
        ' EventArgs.
        m_SingleTransformMode = bChecked
        If bChecked = True Then
            pButtons1.Visible = False
            pButtons2.Visible = False
            pCenterFlip.Visible = True
            btnTransform.Visible = True
            btnUndo.Visible = True
            scaleo.ShowAuto = True
            Dim i As Integer

            ' lEnabledTransLab is indexed with the same i, so it must hold at least as many items
            ' as lEnabledTransPic. In single-transform mode a label is shown only while it is
            ' enabled.
            For i = 0 To lEnabledTransPic.Count - 1
                lEnabledTransPic.Item(i).Visible = True
                If lEnabledTransLab.Item(i).Enabled = True Then
                    lEnabledTransLab.Item(i).Visible = True
                Else
                    lEnabledTransLab.Item(i).Visible = False
                End If
            Next
        Else
            pButtons1.Visible = True
            pButtons2.Visible = True
            pCenterFlip.Visible = False
            btnTransform.Visible = False
            btnUndo.Visible = False
            scaleo.ShowAuto = False
            Dim i As Integer

            ' Outside single-transform mode, every indicator picture and label is hidden, whatever
            ' its enabled state.
            For i = 0 To lEnabledTransPic.Count - 1
                lEnabledTransPic.Item(i).Visible = False
                lEnabledTransLab.Item(i).Visible = False
            Next
        End If

    End Sub

    Private Sub AdjEffectsTabClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgAdjEffectTabSRot.Click, imgAdjEffectTabRipple.Click, imgAdjEffectTabMatrix.Click, imgAdjEffectTabClone.Click, imgAdjEffectTabArbRot.Click
        Dim i As Integer
        ' Every tab is first reset to its hidden panel and its "off" image, using the loop
        ' position as the index into imgAdjTabsOff.
        For i = 0 To lAdjEffectTabPanels.Count - 1
            lAdjEffectTabPanels(i).Visible = False
            lAdjEffectTabPics(i).Image = imgAdjTabsOff.Images(i)
        Next
        ' The clicked tab's Tag is its index into the panel list, the picture list and
        ' imgAdjTabsOn. For example, Tag 2 shows panel 2 and gives picture 2 the "on" image 2.
        lAdjEffectTabPanels.Item(sender.tag).Visible = True
        lAdjEffectTabPics.Item(sender.tag).Image = imgAdjTabsOn.Images(CInt(sender.tag))
        lAdjEffectTabPanels.Item(sender.tag).BringToFront()
        ' The border labels are brought forward after the panel, so they are drawn over it and the
        ' frame stays visible.
        lblAdjEffectBorderTop.BringToFront()
        lblAdjEffectBorderBottom.BringToFront()
        lblAdjEffectBorderLeft.BringToFront()
        lblAdjEffectBorderRight.BringToFront()
    End Sub

    Private Sub AdjObjErrStatusChanged(ByVal sender As Object, ByVal bError As Boolean) Handles scaleo.ErrorStatusChanged, shift.ErrorStatusChanged, rotate.ErrorStatusChanged, cshift.ErrorStatusChanged, cscale.ErrorStatusChanged, ArbRotateAmount.ErrorStatusChanged, ArbRotateAxis.ErrorStatusChanged, ScaleRotationAmount.ErrorStatusChanged, ScaleRotationAxis.ErrorStatusChanged, ScaleRotationScale.ErrorStatusChanged, txtAdjRippleAmplitude.ErrorStatusChanged, txtAdjRippleShift.ErrorStatusChanged, txtAdjRippleWaveLength.ErrorStatusChanged, Matrix1a.ErrorStatusChanged, Matrix1b.ErrorStatusChanged, Matrix1c.ErrorStatusChanged, Matrix1d.ErrorStatusChanged, Matrix2A.ErrorStatusChanged, Matrix2B.ErrorStatusChanged, Matrix2C.ErrorStatusChanged, Matrix2D.ErrorStatusChanged, Matrix3A.ErrorStatusChanged, Matrix3B.ErrorStatusChanged, Matrix3C.ErrorStatusChanged, Matrix3D.ErrorStatusChanged, Matrix4A.ErrorStatusChanged, Matrix4B.ErrorStatusChanged, Matrix4C.ErrorStatusChanged, Matrix4D.ErrorStatusChanged
        ' For inputs that feed a button on their own, the event's bError is used directly. For
        ' grouped inputs, every member's isError is read again. Otherwise clearing one input could
        ' enable a button while another input of the same group is still in error: with the
        ' wavelength in error, fixing the amplitude still leaves btnAdjRipple off.
        Dim bNoError As Boolean = Not bError

        ' Option Compare Text makes these name comparisons case-insensitive, and Option Strict Off
        ' lets sender.name be late-bound on the plain Object.
        If sender.name = "scaleo" Then
            btnScale.Enabled = bNoError
        ElseIf sender.name = "rotate" Then
            btnRotate.Enabled = bNoError
        ElseIf sender.name = "shift" Then
            btnShift.Enabled = bNoError
        ElseIf sender.name = "cscale" Or sender.name = "cshift" Then
            If cscale.isError Or cshift.isError Then
                btnClone.Enabled = False
            Else
                btnClone.Enabled = True
            End If
        ElseIf sender.name = "txtAdjRippleWaveLength" Or sender.name = "txtAdjRippleAmplitude" Or sender.name = "txtAdjRippleShift" Then
            If txtAdjRippleWaveLength.isError Or txtAdjRippleAmplitude.isError Or txtAdjRippleShift.isError Then
                btnAdjRipple.Enabled = False
            Else
                btnAdjRipple.Enabled = True
            End If
        ElseIf sender.name = "ScaleRotationScale" Or sender.name = "ScaleRotationAxis" Or sender.name = "ScaleRotationAmount" Then
            If ScaleRotationScale.isError Or ScaleRotationAxis.isError Or ScaleRotationAmount.isError Then
                btnScaleRotate.Enabled = False
            Else
                btnScaleRotate.Enabled = True
            End If
        ElseIf sender.name = "ArbRotateAxis" Or sender.name = "ArbRotateAmount" Then
            If ArbRotateAxis.isError Or ArbRotateAmount.isError Then
                btnArbRotate.Enabled = False
            Else
                btnArbRotate.Enabled = True
            End If
        ElseIf sender.name = "Matrix1a" Or sender.name = "Matrix1b" Or sender.name = "Matrix1c" Or sender.name = "Matrix1d" Or _
        sender.name = "Matrix2A" Or sender.name = "Matrix2B" Or sender.name = "Matrix2C" Or sender.name = "Matrix2D" Or _
        sender.name = "Matrix3A" Or sender.name = "Matrix3B" Or sender.name = "Matrix3C" Or sender.name = "Matrix3D" Or _
        sender.name = "Matrix4A" Or sender.name = "Matrix4B" Or sender.name = "Matrix4C" Or sender.name = "Matrix4D" Then
            If Matrix1a.isError Or Matrix1b.isError Or Matrix1c.isError Or Matrix1d.isError Or Matrix2A.isError Or Matrix2B.isError Or Matrix2C.isError Or Matrix2D.isError Or Matrix3A.isError Or Matrix3B.isError Or Matrix3C.isError Or Matrix3D.isError Or Matrix4A.isError Or Matrix4B.isError Or Matrix4C.isError Or Matrix4D.isError Then
                btnMatrix.Enabled = False
            Else
                btnMatrix.Enabled = True
            End If
        End If

        ' Recomputed after every error event, whatever the sender, because the single transform
        ' button needs the scale, rotate and shift inputs all free of errors.
        If scaleo.isError Or rotate.isError Or shift.isError Then
            btnTransform.Enabled = False
        Else
            btnTransform.Enabled = True
        End If

    End Sub

    Private Sub btnCloseObjAdj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseObjAdj.Click
        Me.Visible = False
    End Sub

    Private Sub btn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The argument has alpha 0 and 20 for R, G and B, so the hover darkens each colour channel
        ' by 20 and leaves transparency alone. Clamping means the leave handler restores the
        ' colour exactly only if no channel was clamped. For example, a channel at 10 becomes 0 on
        ' enter and 20 on leave.
        sender.BackColor = ColorSubtract(sender.BackColor, Color.FromArgb(0, 20, 20, 20))
        sender.ForeColor = Color.Yellow
        sender.Refresh()
    End Sub

    Private Sub btn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.BackColor = ColorAdd(sender.BackColor, Color.FromArgb(0, 20, 20, 20))
        sender.ForeColor = Color.White
        sender.Refresh()
    End Sub

    Private Function ColorAdd(ByVal col1 As Color, ByVal col2 As Color) As Color
        ' Channels are widened to Integer before adding, so a sum past 255 is clamped by
        ' ByteValueCheck instead of overflowing a Byte.
        Return Color.FromArgb(ByteValueCheck(CInt(col1.A) + col2.A), ByteValueCheck(CInt(col1.R) + col2.R), ByteValueCheck(CInt(col1.G) + col2.G), ByteValueCheck(CInt(col1.B) + col2.B))
    End Function

    Private Function ColorSubtract(ByVal col1 As Color, ByVal col2 As Color) As Color
        Return Color.FromArgb(ByteValueCheck(CInt(col1.A) - col2.A), ByteValueCheck(CInt(col1.R) - col2.R), ByteValueCheck(CInt(col1.G) - col2.G), ByteValueCheck(CInt(col1.B) - col2.B))
    End Function

    ''' <summary>
    ''' Clamps to the range 0 to 255. The final Return narrows the Integer to Byte implicitly, which
    ''' Option Strict Off permits.
    ''' </summary>
    Private Function ByteValueCheck(ByVal b As Integer) As Byte
        If b > 255 Then
            Return 255
        ElseIf b < 0 Then
            Return 0
        Else
            Return b
        End If
    End Function

    Private Sub ToolTipAndEvents(ByVal fctrl As Control, ByVal sStr As String)
        m_ToolTip.SetToolTip(fctrl, sStr)
        ' Removing both handlers before adding them means a second call for the same control
        ' replaces its tooltip text without attaching duplicate handlers. RemoveHandler does
        ' nothing when the handler is not attached.
        RemoveHandler fctrl.MouseHover, AddressOf tooltip_MouseHover
        RemoveHandler fctrl.MouseLeave, AddressOf tooltip_MouseLeave
        AddHandler fctrl.MouseHover, AddressOf tooltip_MouseHover
        AddHandler fctrl.MouseLeave, AddressOf tooltip_MouseLeave
    End Sub

    Private Sub tooltip_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A Hand cursor is left alone, so clickable controls keep it while the tooltip shows.
        If sender.Cursor <> Cursors.Hand Then
            sender.Cursor = Cursors.Help
        End If
    End Sub

    Private Sub tooltip_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only the Help cursor set on hover is reset, so any other cursor the control had stays in
        ' place.
        If sender.cursor = Cursors.Help Then
            sender.Cursor = Cursors.Default
        End If
    End Sub

    Public Sub btnAdjObjHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdjObjHelp.Click
        ' The navigator and keyword are also registered on the HelpProvider for the button, and
        ' then the topic m_HelpKeyword is opened from the provider's HelpNamespace file.
        HelpProvider1.SetHelpNavigator(btnAdjObjHelp, HelpNavigator.Topic)
        HelpProvider1.SetHelpKeyword(btnAdjObjHelp, m_HelpKeyword)
        Help.ShowHelp(btnAdjObjHelp, HelpProvider1.HelpNamespace, HelpNavigator.Topic, m_HelpKeyword)
    End Sub

    <CLSCompliant(False)> _
    Public Function GetCloneSettings(ByRef sett As ICloneSettings) As ICloneSettings
        ' The caller must supply an existing object with CloneOffset and CloneScale already set,
        ' since only their members are written. The same reference is returned.
        sett.CloneOffset.Z = cshift.Z
        sett.CloneOffset.Y = cshift.Y
        sett.CloneOffset.X = cshift.X
        sett.CloneScale.Z = cscale.Z
        sett.CloneScale.Y = cscale.Y
        sett.CloneScale.X = cscale.X
        sett.CloneScaleProportional = cscale.Prop
        sett.CloneScaleAll = cscale.Scale
        Return sett
    End Function

    <CLSCompliant(False)> _
    Public Function GetRippleSettings(ByRef sett As IRippleMeshSettings) As IRippleMeshSettings
        ' The text box strings are assigned straight to the settings properties, and any
        ' conversion happens implicitly under Option Strict Off.
        sett.WaveLength = txtAdjRippleWaveLength.Text
        sett.Amplitude = txtAdjRippleAmplitude.Text
        sett.Shift = txtAdjRippleShift.Text
        ' If the list text matches none of the three captions (compared case-insensitively),
        ' sett.Axis keeps whatever value it already had.
        Select Case lstAdjRippleAxis.Text
            Case "X-Axis" : sett.Axis = eMeshAxis.eX_Axis
            Case "Y-Axis" : sett.Axis = eMeshAxis.eY_Axis
            Case "Z-Axis" : sett.Axis = eMeshAxis.eZ_Axis
        End Select
        Return sett
    End Function

    <CLSCompliant(False)> _
Public Function GetAdjustmentSettings(ByRef sett As IMeshAdjustmentSettings) As IMeshAdjustmentSettings
        sett.CenterX = bCenterX.Checked
        sett.CenterY = bCenterY.Checked
        sett.CenterZ = bCenterZ.Checked
        sett.CenterAll = bCenterAll.Checked
        sett.FlipX = bFlipX.Checked
        sett.FlipY = bFlipY.Checked
        sett.FlipZ = bFlipZ.Checked
        sett.Translate.Z = shift.Z
        sett.Translate.Y = shift.Y
        sett.Translate.X = shift.X
        sett.RotateZ = rotate.ZAngle
        sett.RotateY = rotate.YAngle
        sett.RotateX = rotate.XAngle
        ' The one Scale serves both scale inputs: the scale-rotation values go in first, so the main
        ' scale's values are the ones kept.
        sett.Scale.X = ScaleRotationScale.X
        sett.Scale.Y = ScaleRotationScale.Y
        sett.Scale.Z = ScaleRotationScale.Z
        sett.Scale.Z = scaleo.Z
        sett.Scale.Y = scaleo.Y
        sett.Scale.X = scaleo.X
        sett.ScaleProportional = scaleo.Prop
        sett.ScaleAll = scaleo.Scale
        sett.AutoScale = scaleo.Auto
        ' The arbitrary-rotation axis and the scale orientation each come from a three-part axis
        ' control, while their angles are read from text.
        sett.Precision = aprecision.Precision
        sett.RotateAxis.X = ArbRotateAxis.X
        sett.RotateAxis.Y = ArbRotateAxis.Y
        sett.RotateAxis.Z = ArbRotateAxis.Z
        ' Val parses the leading numeric part of the text: "12abc" gives 12, and empty or
        ' non-numeric text gives 0.
        sett.RotateAngle = Val(ArbRotateAmount.Text)
        sett.ScaleOrientation.X = ScaleRotationAxis.X
        sett.ScaleOrientation.Y = ScaleRotationAxis.Y
        sett.ScaleOrientation.Z = ScaleRotationAxis.Z
        sett.ScaleOrientationAngle = Val(ScaleRotationAmount.Text)
        Return sett
    End Function

    <CLSCompliant(False)> _
    Public Sub SetCloneSettings(ByVal sett As ICloneSettings)
        ' Mirrors GetCloneSettings field for field, so a Get followed by a Set leaves the clone
        ' inputs unchanged.
        cshift.Z = sett.CloneOffset.Z
        cshift.Y = sett.CloneOffset.Y
        cshift.X = sett.CloneOffset.X
        cscale.Z = sett.CloneScale.Z
        cscale.Y = sett.CloneScale.Y
        cscale.X = sett.CloneScale.X
        cscale.Prop = sett.CloneScaleProportional
        cscale.Scale = sett.CloneScaleAll
    End Sub

    <CLSCompliant(False)> _
    Public Sub SetRippleSettings(ByVal sett As IRippleMeshSettings)
        txtAdjRippleWaveLength.Text = sett.WaveLength
        txtAdjRippleAmplitude.Text = sett.Amplitude
        txtAdjRippleShift.Text = sett.Shift
        ' An axis value outside the three cases leaves the list's current selection as it is.
        Select Case sett.Axis
            Case eMeshAxis.eX_Axis : lstAdjRippleAxis.Text = "X-Axis"
            Case eMeshAxis.eY_Axis : lstAdjRippleAxis.Text = "Y-Axis"
            Case eMeshAxis.eZ_Axis : lstAdjRippleAxis.Text = "Z-Axis"
        End Select

    End Sub

    <CLSCompliant(False)> _
Public Sub SetAdjustmentSettings(ByVal sett As IMeshAdjustmentSettings)
        bCenterX.Checked = sett.CenterX
        bCenterY.Checked = sett.CenterY
        bCenterZ.Checked = sett.CenterZ
        bCenterAll.Checked = sett.CenterAll
        bFlipX.Checked = sett.FlipX
        bFlipY.Checked = sett.FlipY
        bFlipZ.Checked = sett.FlipZ
        shift.Z = sett.Translate.Z
        shift.Y = sett.Translate.Y
        shift.X = sett.Translate.X
        rotate.ZAngle = sett.RotateZ
        rotate.YAngle = sett.RotateY
        rotate.XAngle = sett.RotateX
        ' Both scaleo and ScaleRotationScale are filled from the one sett.Scale, because
        ' GetAdjustmentSettings stores both inputs in that single value.
        scaleo.Z = sett.Scale.Z
        scaleo.Y = sett.Scale.Y
        scaleo.X = sett.Scale.X
        scaleo.Prop = sett.ScaleProportional
        scaleo.Scale = sett.ScaleAll
        scaleo.Auto = sett.AutoScale
        aprecision.Precision = sett.Precision
        ArbRotateAxis.X = sett.RotateAxis.X
        ArbRotateAxis.Y = sett.RotateAxis.Y
        ArbRotateAxis.Z = sett.RotateAxis.Z
        ' The numeric angles are written back as text. GetAdjustmentSettings reads them again with
        ' Val.
        ArbRotateAmount.Text = sett.RotateAngle
        ScaleRotationAxis.X = sett.ScaleOrientation.X
        ScaleRotationAxis.Y = sett.ScaleOrientation.Y
        ScaleRotationAxis.Z = sett.ScaleOrientation.Z
        ScaleRotationAmount.Text = sett.ScaleOrientationAngle
        ScaleRotationScale.X = sett.Scale.X
        ScaleRotationScale.Y = sett.Scale.Y
        ScaleRotationScale.Z = sett.Scale.Z
    End Sub

    Private Sub TransStarted(ByVal sender As Object, ByVal e As Object)
        ' The flag makes repeated start notifications harmless: only the first one after a finish
        ' disables the buttons and raises TransformationStartedEventHandler.
        If TransformationCompleted = True Then
            TransformationCompleted = False
            DisableButtons()
            RaiseEvent TransformationStartedEventHandler(Me, e)
        End If

    End Sub

    Private Sub TransFinished(ByVal sender As Object, ByVal e As Object)
        ' Pairs with TransStarted. Only the first finish after a start re-enables the buttons,
        ' which reapplies the input error checks, and raises TransformationCompletedEventHandler.
        If TransformationCompleted = False Then
            TransformationCompleted = True
            EnableButtons()
            RaiseEvent TransformationCompletedEventHandler(Me, e)
        End If
    End Sub

End Class
