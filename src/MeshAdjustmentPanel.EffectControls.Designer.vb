Partial Public Class MeshAdjustmentPanel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents imgAdjTabsOn As ImageList
    Friend WithEvents imgAdjTabsOff As ImageList
    Friend WithEvents tinycheckon As PictureBox
    Friend WithEvents tinycheckoff As PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblRound As Label
    Friend WithEvents lblScale As Label
    Friend WithEvents lblRotate As Label
    Friend WithEvents lblShift As Label
    Friend WithEvents lblCenter As Label
    Friend WithEvents lblFlip As Label
    Friend WithEvents HelpProvider1 As HelpProvider

    ' Adjustment Effects PANEL - Scale & Rotate ---------------
    Friend WithEvents pAdjEffectScaleRotate As CustomPanel
    Friend WithEvents lblSRAxis As Label
    Friend WithEvents ScaleRotationAxis As MyControls.ThreeValWithAuto
    Friend WithEvents Label2 As Label
    Friend WithEvents ScaleRotationScale As MyControls.ThreeValWithAuto
    Friend WithEvents pAdjEffectArbRotation As CustomPanel
    Friend WithEvents btnScaleRotate As Button
    Friend WithEvents lblSRAmount As Label
    Friend WithEvents ScaleRotationAmount As MyControls.TextInputbox
    Friend WithEvents lblArbRotate As Label
    Friend WithEvents btnArbRotate As Button
    Friend WithEvents lblArbRotateAmount As Label
    Friend WithEvents ArbRotateAmount As MyControls.TextInputbox
    Friend WithEvents lblARAxis As Label
    Friend WithEvents ArbRotateAxis As MyControls.ThreeValWithAuto
    Friend WithEvents lblSR As Label

    ' Adjustment Effects PANEL - Matrix Transform ---------------
    Friend WithEvents pAdjEffectMatrix As System.Windows.Forms.Panel
    Friend WithEvents lblMatrix3 As System.Windows.Forms.Label
    Friend WithEvents Matrix1a As MyControls.TextInputbox
    Friend WithEvents btnMatrix As System.Windows.Forms.Button
    Friend WithEvents lblMatrix2 As System.Windows.Forms.Label
    Friend WithEvents lblMatrix1 As System.Windows.Forms.Label
    Friend WithEvents lblMatrix4 As System.Windows.Forms.Label
    Friend WithEvents Matrix1d As MyControls.TextInputbox
    Friend WithEvents Matrix1c As MyControls.TextInputbox
    Friend WithEvents Matrix1b As MyControls.TextInputbox
    Friend WithEvents lblMatrixd As System.Windows.Forms.Label
    Friend WithEvents lblMatrixC As System.Windows.Forms.Label
    Friend WithEvents lblMatrixB As System.Windows.Forms.Label
    Friend WithEvents lblMatrixA As System.Windows.Forms.Label
    Friend WithEvents lblMatrix As System.Windows.Forms.Label
    Friend WithEvents Matrix4D As MyControls.TextInputbox
    Friend WithEvents Matrix4C As MyControls.TextInputbox
    Friend WithEvents Matrix4B As MyControls.TextInputbox
    Friend WithEvents Matrix4A As MyControls.TextInputbox
    Friend WithEvents Matrix3D As MyControls.TextInputbox
    Friend WithEvents Matrix3C As MyControls.TextInputbox
    Friend WithEvents Matrix3B As MyControls.TextInputbox
    Friend WithEvents Matrix3A As MyControls.TextInputbox
    Friend WithEvents Matrix2D As MyControls.TextInputbox
    Friend WithEvents Matrix2C As MyControls.TextInputbox
    Friend WithEvents Matrix2B As MyControls.TextInputbox
    Friend WithEvents Matrix2A As MyControls.TextInputbox

    Friend WithEvents imgAdjEffectTabMatrix As PictureBox
    Friend WithEvents imgAdjEffectTabArbRot As PictureBox
    Friend WithEvents imgAdjEffectTabSRot As PictureBox
End Class
