Partial Public Class MeshAdjustmentPanel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MeshAdjustmentPanel))
        Me.imgAdjTabsOn = New System.Windows.Forms.ImageList(Me.components)
        Me.imgAdjTabsOff = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imgInterfaceObjectInfo = New System.Windows.Forms.PictureBox()
        Me.imgInterfaceMatrixBuilder = New System.Windows.Forms.PictureBox()
        Me.imgInterfaceMessenger = New System.Windows.Forms.PictureBox()
        Me.imgInterFaceCloner = New System.Windows.Forms.PictureBox()
        Me.imgInterfaceRippler = New System.Windows.Forms.PictureBox()
        Me.imgInterfaceMeshManipulator = New System.Windows.Forms.PictureBox()
        Me.btnCenterAll = New System.Windows.Forms.Button()
        Me.btnCenterZ = New System.Windows.Forms.Button()
        Me.btnCenterY = New System.Windows.Forms.Button()
        Me.btnCenterX = New System.Windows.Forms.Button()
        Me.btnFlipZ = New System.Windows.Forms.Button()
        Me.btnFlipY = New System.Windows.Forms.Button()
        Me.btnFlipX = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.pObjAdj = New System.Windows.Forms.Panel()
        Me.imgAdjEffectTabMatrix = New System.Windows.Forms.PictureBox()
        Me.imgAdjEffectTabArbRot = New System.Windows.Forms.PictureBox()
        Me.imgAdjEffectTabSRot = New System.Windows.Forms.PictureBox()
        Me.lblCenter = New System.Windows.Forms.Label()
        Me.lblFlip = New System.Windows.Forms.Label()
        Me.lblRound = New System.Windows.Forms.Label()
        Me.lblScale = New System.Windows.Forms.Label()
        Me.lblRotate = New System.Windows.Forms.Label()
        Me.lblShift = New System.Windows.Forms.Label()
        Me.tinycheckon = New System.Windows.Forms.PictureBox()
        Me.tinycheckoff = New System.Windows.Forms.PictureBox()
        Me.pButtons2 = New System.Windows.Forms.Panel()
        Me.btnRemoveUnused = New System.Windows.Forms.Button()
        Me.btnRound = New System.Windows.Forms.Button()
        Me.btnShift = New System.Windows.Forms.Button()
        Me.btnRotate = New System.Windows.Forms.Button()
        Me.btnAutoScale = New System.Windows.Forms.Button()
        Me.btnScale = New System.Windows.Forms.Button()
        Me.lblSingleTransform = New System.Windows.Forms.Label()
        Me.btnUndo = New System.Windows.Forms.Button()
        Me.btnTransform = New System.Windows.Forms.Button()
        Me.btnAdjObjHelp = New System.Windows.Forms.Button()
        Me.lblAdjEffectBorderRight = New System.Windows.Forms.Label()
        Me.lblAdjEffectBorderLeft = New System.Windows.Forms.Label()
        Me.lblAdjEffectBorderBottom = New System.Windows.Forms.Label()
        Me.lblAdjEffectBorderTop = New System.Windows.Forms.Label()
        Me.imgAdjEffectTabRipple = New System.Windows.Forms.PictureBox()
        Me.imgAdjEffectTabClone = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCloseObjAdj = New System.Windows.Forms.Button()
        Me.pButtons1 = New System.Windows.Forms.Panel()
        Me.pCenterFlip = New System.Windows.Forms.Panel()
        Me.pAdjEffectClone = New System.Windows.Forms.Panel()
        Me.btnClone = New System.Windows.Forms.Button()
        Me.lblAdjScaleClone = New System.Windows.Forms.Label()
        Me.lblAdjShiftClone = New System.Windows.Forms.Label()
        Me.pAdjEffectMatrix = New System.Windows.Forms.Panel()
        Me.btnMatrixReset = New System.Windows.Forms.Button()
        Me.lblMatrixd = New System.Windows.Forms.Label()
        Me.lblMatrixC = New System.Windows.Forms.Label()
        Me.lblMatrixB = New System.Windows.Forms.Label()
        Me.lblMatrixA = New System.Windows.Forms.Label()
        Me.lblMatrix4 = New System.Windows.Forms.Label()
        Me.lblMatrix3 = New System.Windows.Forms.Label()
        Me.btnMatrix = New System.Windows.Forms.Button()
        Me.lblMatrix2 = New System.Windows.Forms.Label()
        Me.lblMatrix1 = New System.Windows.Forms.Label()
        Me.lblMatrix = New System.Windows.Forms.Label()
        Me.pAdjEffectRipple = New System.Windows.Forms.Panel()
        Me.lstAdjRippleAxis = New System.Windows.Forms.ComboBox()
        Me.lblAdjRippleAxis = New System.Windows.Forms.Label()
        Me.lblAdjRippleShift = New System.Windows.Forms.Label()
        Me.btnAdjRipple = New System.Windows.Forms.Button()
        Me.lblAdjRippleAmplitude = New System.Windows.Forms.Label()
        Me.lblAdjRippleWaveLength = New System.Windows.Forms.Label()
        Me.bSingleTransform = New MyControls.OnOffInputControlSmall()
        Me.aprecision = New MyControls.PrecisionInputSmall()
        Me.rotate = New MyControls.RotationAnglesInputControl()
        Me.scaleo = New MyControls.ThreeValWithAuto()
        Me.shift = New MyControls.ThreeValWithAuto()
        Me.bCenterZ = New MyControls.OnOffInputControlSmall()
        Me.bCenterY = New MyControls.OnOffInputControlSmall()
        Me.bCenterX = New MyControls.OnOffInputControlSmall()
        Me.bCenterAll = New MyControls.OnOffInputControlSmall()
        Me.bFlipZ = New MyControls.OnOffInputControlSmall()
        Me.bFlipY = New MyControls.OnOffInputControlSmall()
        Me.bFlipX = New MyControls.OnOffInputControlSmall()
        Me.pAdjEffectArbRotation = New MyControls.CustomPanel()
        Me.lblArbRotate = New System.Windows.Forms.Label()
        Me.btnArbRotate = New System.Windows.Forms.Button()
        Me.lblArbRotateAmount = New System.Windows.Forms.Label()
        Me.ArbRotateAmount = New MyControls.TextInputbox()
        Me.lblARAxis = New System.Windows.Forms.Label()
        Me.ArbRotateAxis = New MyControls.ThreeValWithAuto()
        Me.pAdjEffectScaleRotate = New MyControls.CustomPanel()
        Me.lblSR = New System.Windows.Forms.Label()
        Me.btnScaleRotate = New System.Windows.Forms.Button()
        Me.lblSRAmount = New System.Windows.Forms.Label()
        Me.ScaleRotationAmount = New MyControls.TextInputbox()
        Me.lblSRAxis = New System.Windows.Forms.Label()
        Me.ScaleRotationAxis = New MyControls.ThreeValWithAuto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ScaleRotationScale = New MyControls.ThreeValWithAuto()
        Me.Matrix4D = New MyControls.TextInputbox()
        Me.Matrix4C = New MyControls.TextInputbox()
        Me.Matrix4B = New MyControls.TextInputbox()
        Me.Matrix4A = New MyControls.TextInputbox()
        Me.Matrix3D = New MyControls.TextInputbox()
        Me.Matrix3C = New MyControls.TextInputbox()
        Me.Matrix3B = New MyControls.TextInputbox()
        Me.Matrix3A = New MyControls.TextInputbox()
        Me.Matrix2D = New MyControls.TextInputbox()
        Me.Matrix2C = New MyControls.TextInputbox()
        Me.Matrix2B = New MyControls.TextInputbox()
        Me.Matrix2A = New MyControls.TextInputbox()
        Me.Matrix1d = New MyControls.TextInputbox()
        Me.Matrix1c = New MyControls.TextInputbox()
        Me.Matrix1b = New MyControls.TextInputbox()
        Me.Matrix1a = New MyControls.TextInputbox()
        Me.txtAdjRippleShift = New MyControls.TextInputbox()
        Me.txtAdjRippleAmplitude = New MyControls.TextInputbox()
        Me.txtAdjRippleWaveLength = New MyControls.TextInputbox()
        Me.cscale = New MyControls.ThreeValWithAuto()
        Me.cshift = New MyControls.ThreeValWithAuto()
        CType(Me.imgInterfaceObjectInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgInterfaceMatrixBuilder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgInterfaceMessenger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgInterFaceCloner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgInterfaceRippler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgInterfaceMeshManipulator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pObjAdj.SuspendLayout()
        CType(Me.imgAdjEffectTabMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAdjEffectTabArbRot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAdjEffectTabSRot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tinycheckon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tinycheckoff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pButtons2.SuspendLayout()
        CType(Me.imgAdjEffectTabRipple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAdjEffectTabClone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pButtons1.SuspendLayout()
        Me.pCenterFlip.SuspendLayout()
        Me.pAdjEffectClone.SuspendLayout()
        Me.pAdjEffectMatrix.SuspendLayout()
        Me.pAdjEffectRipple.SuspendLayout()
        Me.pAdjEffectArbRotation.SuspendLayout()
        Me.pAdjEffectScaleRotate.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgAdjTabsOn
        '
        Me.imgAdjTabsOn.ImageStream = CType(resources.GetObject("imgAdjTabsOn.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgAdjTabsOn.TransparentColor = System.Drawing.Color.Transparent
        Me.imgAdjTabsOn.Images.SetKeyName(0, "TAB_Clone_On.gif")
        Me.imgAdjTabsOn.Images.SetKeyName(1, "TAB_Ripple_on.gif")
        Me.imgAdjTabsOn.Images.SetKeyName(2, "TAB_ScaleRotate_On.gif")
        Me.imgAdjTabsOn.Images.SetKeyName(3, "TAB_ArbRotation_On.gif")
        Me.imgAdjTabsOn.Images.SetKeyName(4, "TAB_Matrix_on.gif")
        '
        'imgAdjTabsOff
        '
        Me.imgAdjTabsOff.ImageStream = CType(resources.GetObject("imgAdjTabsOff.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgAdjTabsOff.TransparentColor = System.Drawing.Color.Transparent
        Me.imgAdjTabsOff.Images.SetKeyName(0, "TAB_Clone_off.gif")
        Me.imgAdjTabsOff.Images.SetKeyName(1, "TAB_Ripple_off.gif")
        Me.imgAdjTabsOff.Images.SetKeyName(2, "TAB_ScaleRotate_Off.gif")
        Me.imgAdjTabsOff.Images.SetKeyName(3, "TAB_ArbRotation_Off.gif")
        Me.imgAdjTabsOff.Images.SetKeyName(4, "TAB_Matrix_off.gif")
        '
        'imgInterfaceObjectInfo
        '
        Me.imgInterfaceObjectInfo.BackColor = System.Drawing.Color.Transparent
        Me.imgInterfaceObjectInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgInterfaceObjectInfo.Image = My.Resources.Resources.tinyCheckOff
        Me.imgInterfaceObjectInfo.Location = New System.Drawing.Point(595, 25)
        Me.imgInterfaceObjectInfo.Name = "imgInterfaceObjectInfo"
        Me.imgInterfaceObjectInfo.Size = New System.Drawing.Size(10, 10)
        Me.imgInterfaceObjectInfo.TabIndex = 10050
        Me.imgInterfaceObjectInfo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgInterfaceObjectInfo, "Interface: Object Info Connection Status")
        '
        'imgInterfaceMatrixBuilder
        '
        Me.imgInterfaceMatrixBuilder.BackColor = System.Drawing.Color.Transparent
        Me.imgInterfaceMatrixBuilder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgInterfaceMatrixBuilder.Image = My.Resources.Resources.tinyCheckOff
        Me.imgInterfaceMatrixBuilder.Location = New System.Drawing.Point(625, 25)
        Me.imgInterfaceMatrixBuilder.Name = "imgInterfaceMatrixBuilder"
        Me.imgInterfaceMatrixBuilder.Size = New System.Drawing.Size(10, 10)
        Me.imgInterfaceMatrixBuilder.TabIndex = 10049
        Me.imgInterfaceMatrixBuilder.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgInterfaceMatrixBuilder, "Interface: MatrixBuilder Connection Status")
        '
        'imgInterfaceMessenger
        '
        Me.imgInterfaceMessenger.BackColor = System.Drawing.Color.Transparent
        Me.imgInterfaceMessenger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgInterfaceMessenger.Image = My.Resources.Resources.tinyCheckOff
        Me.imgInterfaceMessenger.Location = New System.Drawing.Point(610, 25)
        Me.imgInterfaceMessenger.Name = "imgInterfaceMessenger"
        Me.imgInterfaceMessenger.Size = New System.Drawing.Size(10, 10)
        Me.imgInterfaceMessenger.TabIndex = 10048
        Me.imgInterfaceMessenger.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgInterfaceMessenger, "Interface: Messenger Connection Status")
        '
        'imgInterFaceCloner
        '
        Me.imgInterFaceCloner.BackColor = System.Drawing.Color.Transparent
        Me.imgInterFaceCloner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgInterFaceCloner.Image = My.Resources.Resources.tinyCheckOff
        Me.imgInterFaceCloner.Location = New System.Drawing.Point(640, 25)
        Me.imgInterFaceCloner.Name = "imgInterFaceCloner"
        Me.imgInterFaceCloner.Size = New System.Drawing.Size(10, 10)
        Me.imgInterFaceCloner.TabIndex = 10047
        Me.imgInterFaceCloner.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgInterFaceCloner, "Interface: Cloner Connection Status")
        '
        'imgInterfaceRippler
        '
        Me.imgInterfaceRippler.BackColor = System.Drawing.Color.Transparent
        Me.imgInterfaceRippler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgInterfaceRippler.Image = My.Resources.Resources.tinyCheckOff
        Me.imgInterfaceRippler.Location = New System.Drawing.Point(655, 25)
        Me.imgInterfaceRippler.Name = "imgInterfaceRippler"
        Me.imgInterfaceRippler.Size = New System.Drawing.Size(10, 10)
        Me.imgInterfaceRippler.TabIndex = 10046
        Me.imgInterfaceRippler.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgInterfaceRippler, "Interface: Rippler Connection Status")
        '
        'imgInterfaceMeshManipulator
        '
        Me.imgInterfaceMeshManipulator.BackColor = System.Drawing.Color.Transparent
        Me.imgInterfaceMeshManipulator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgInterfaceMeshManipulator.Image = My.Resources.Resources.tinyCheckOff
        Me.imgInterfaceMeshManipulator.Location = New System.Drawing.Point(670, 25)
        Me.imgInterfaceMeshManipulator.Name = "imgInterfaceMeshManipulator"
        Me.imgInterfaceMeshManipulator.Size = New System.Drawing.Size(10, 10)
        Me.imgInterfaceMeshManipulator.TabIndex = 10045
        Me.imgInterfaceMeshManipulator.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgInterfaceMeshManipulator, "Interface: Mesh Manipulator Connection Status")
        '
        'btnCenterAll
        '
        Me.btnCenterAll.BackColor = System.Drawing.Color.Teal
        Me.btnCenterAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCenterAll.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnCenterAll.ForeColor = System.Drawing.Color.White
        Me.btnCenterAll.Location = New System.Drawing.Point(308, 35)
        Me.btnCenterAll.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCenterAll.Name = "btnCenterAll"
        Me.btnCenterAll.Size = New System.Drawing.Size(64, 22)
        Me.btnCenterAll.TabIndex = 216
        Me.btnCenterAll.Tag = "MeshAdjust"
        Me.btnCenterAll.Text = "Ctr  All"
        Me.ToolTip1.SetToolTip(Me.btnCenterAll, "Center Object on All 3 Axis (X/Y and Z)")
        Me.btnCenterAll.UseCompatibleTextRendering = True
        Me.btnCenterAll.UseVisualStyleBackColor = False
        '
        'btnCenterZ
        '
        Me.btnCenterZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.btnCenterZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCenterZ.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnCenterZ.ForeColor = System.Drawing.Color.White
        Me.btnCenterZ.Location = New System.Drawing.Point(241, 35)
        Me.btnCenterZ.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCenterZ.Name = "btnCenterZ"
        Me.btnCenterZ.Size = New System.Drawing.Size(57, 22)
        Me.btnCenterZ.TabIndex = 215
        Me.btnCenterZ.Tag = "MeshAdjust"
        Me.btnCenterZ.Text = "Ctr Z"
        Me.ToolTip1.SetToolTip(Me.btnCenterZ, "Center Object on Z-Axis")
        Me.btnCenterZ.UseCompatibleTextRendering = True
        Me.btnCenterZ.UseVisualStyleBackColor = False
        '
        'btnCenterY
        '
        Me.btnCenterY.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.btnCenterY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCenterY.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnCenterY.ForeColor = System.Drawing.Color.White
        Me.btnCenterY.Location = New System.Drawing.Point(127, 32)
        Me.btnCenterY.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCenterY.Name = "btnCenterY"
        Me.btnCenterY.Size = New System.Drawing.Size(57, 22)
        Me.btnCenterY.TabIndex = 214
        Me.btnCenterY.Tag = "MeshAdjust"
        Me.btnCenterY.Text = "Ctr Y"
        Me.ToolTip1.SetToolTip(Me.btnCenterY, "Center Object on Y-Axis")
        Me.btnCenterY.UseCompatibleTextRendering = True
        Me.btnCenterY.UseVisualStyleBackColor = False
        '
        'btnCenterX
        '
        Me.btnCenterX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.btnCenterX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCenterX.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnCenterX.ForeColor = System.Drawing.Color.White
        Me.btnCenterX.Location = New System.Drawing.Point(12, 32)
        Me.btnCenterX.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCenterX.Name = "btnCenterX"
        Me.btnCenterX.Size = New System.Drawing.Size(57, 22)
        Me.btnCenterX.TabIndex = 213
        Me.btnCenterX.Tag = "MeshAdjust"
        Me.btnCenterX.Text = "Ctr X"
        Me.ToolTip1.SetToolTip(Me.btnCenterX, "Center Object on X-Axis")
        Me.btnCenterX.UseCompatibleTextRendering = True
        Me.btnCenterX.UseVisualStyleBackColor = False
        '
        'btnFlipZ
        '
        Me.btnFlipZ.BackColor = System.Drawing.Color.Blue
        Me.btnFlipZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFlipZ.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnFlipZ.ForeColor = System.Drawing.Color.White
        Me.btnFlipZ.Location = New System.Drawing.Point(241, 7)
        Me.btnFlipZ.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFlipZ.Name = "btnFlipZ"
        Me.btnFlipZ.Size = New System.Drawing.Size(57, 22)
        Me.btnFlipZ.TabIndex = 212
        Me.btnFlipZ.Tag = "MeshAdjust"
        Me.btnFlipZ.Text = "Flip Z"
        Me.ToolTip1.SetToolTip(Me.btnFlipZ, "Flip Object on Z-Axis")
        Me.btnFlipZ.UseCompatibleTextRendering = True
        Me.btnFlipZ.UseVisualStyleBackColor = False
        '
        'btnFlipY
        '
        Me.btnFlipY.BackColor = System.Drawing.Color.Blue
        Me.btnFlipY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFlipY.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnFlipY.ForeColor = System.Drawing.Color.White
        Me.btnFlipY.Location = New System.Drawing.Point(127, 4)
        Me.btnFlipY.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFlipY.Name = "btnFlipY"
        Me.btnFlipY.Size = New System.Drawing.Size(57, 22)
        Me.btnFlipY.TabIndex = 211
        Me.btnFlipY.Tag = "MeshAdjust"
        Me.btnFlipY.Text = "Flip Y"
        Me.ToolTip1.SetToolTip(Me.btnFlipY, "Flip Object on Y-Axis")
        Me.btnFlipY.UseCompatibleTextRendering = True
        Me.btnFlipY.UseVisualStyleBackColor = False
        '
        'btnFlipX
        '
        Me.btnFlipX.BackColor = System.Drawing.Color.Blue
        Me.btnFlipX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFlipX.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnFlipX.ForeColor = System.Drawing.Color.White
        Me.btnFlipX.Location = New System.Drawing.Point(12, 4)
        Me.btnFlipX.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFlipX.Name = "btnFlipX"
        Me.btnFlipX.Size = New System.Drawing.Size(57, 22)
        Me.btnFlipX.TabIndex = 210
        Me.btnFlipX.Tag = "MeshAdjust"
        Me.btnFlipX.Text = "Flip X"
        Me.btnFlipX.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.btnFlipX, "Flip Object on X-Axis")
        Me.btnFlipX.UseCompatibleTextRendering = True
        Me.btnFlipX.UseVisualStyleBackColor = False
        '
        'pObjAdj
        '
        Me.pObjAdj.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pObjAdj.BackgroundImage = My.Resources.Resources.pManipulationBack
        Me.pObjAdj.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pObjAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pObjAdj.Controls.Add(Me.imgInterfaceObjectInfo)
        Me.pObjAdj.Controls.Add(Me.imgInterfaceMatrixBuilder)
        Me.pObjAdj.Controls.Add(Me.imgInterfaceMessenger)
        Me.pObjAdj.Controls.Add(Me.imgInterFaceCloner)
        Me.pObjAdj.Controls.Add(Me.imgInterfaceRippler)
        Me.pObjAdj.Controls.Add(Me.imgInterfaceMeshManipulator)
        Me.pObjAdj.Controls.Add(Me.imgAdjEffectTabMatrix)
        Me.pObjAdj.Controls.Add(Me.imgAdjEffectTabArbRot)
        Me.pObjAdj.Controls.Add(Me.imgAdjEffectTabSRot)
        Me.pObjAdj.Controls.Add(Me.lblCenter)
        Me.pObjAdj.Controls.Add(Me.lblFlip)
        Me.pObjAdj.Controls.Add(Me.lblRound)
        Me.pObjAdj.Controls.Add(Me.lblScale)
        Me.pObjAdj.Controls.Add(Me.lblRotate)
        Me.pObjAdj.Controls.Add(Me.lblShift)
        Me.pObjAdj.Controls.Add(Me.tinycheckon)
        Me.pObjAdj.Controls.Add(Me.tinycheckoff)
        Me.pObjAdj.Controls.Add(Me.pButtons2)
        Me.pObjAdj.Controls.Add(Me.lblSingleTransform)
        Me.pObjAdj.Controls.Add(Me.bSingleTransform)
        Me.pObjAdj.Controls.Add(Me.btnUndo)
        Me.pObjAdj.Controls.Add(Me.btnTransform)
        Me.pObjAdj.Controls.Add(Me.aprecision)
        Me.pObjAdj.Controls.Add(Me.btnAdjObjHelp)
        Me.pObjAdj.Controls.Add(Me.lblAdjEffectBorderRight)
        Me.pObjAdj.Controls.Add(Me.lblAdjEffectBorderLeft)
        Me.pObjAdj.Controls.Add(Me.lblAdjEffectBorderBottom)
        Me.pObjAdj.Controls.Add(Me.lblAdjEffectBorderTop)
        Me.pObjAdj.Controls.Add(Me.imgAdjEffectTabRipple)
        Me.pObjAdj.Controls.Add(Me.imgAdjEffectTabClone)
        Me.pObjAdj.Controls.Add(Me.Label1)
        Me.pObjAdj.Controls.Add(Me.rotate)
        Me.pObjAdj.Controls.Add(Me.scaleo)
        Me.pObjAdj.Controls.Add(Me.shift)
        Me.pObjAdj.Controls.Add(Me.btnCloseObjAdj)
        Me.pObjAdj.Controls.Add(Me.pButtons1)
        Me.pObjAdj.Controls.Add(Me.pCenterFlip)
        Me.pObjAdj.Controls.Add(Me.pAdjEffectClone)
        Me.pObjAdj.Controls.Add(Me.pAdjEffectArbRotation)
        Me.pObjAdj.Controls.Add(Me.pAdjEffectScaleRotate)
        Me.pObjAdj.Controls.Add(Me.pAdjEffectMatrix)
        Me.pObjAdj.Controls.Add(Me.pAdjEffectRipple)
        Me.pObjAdj.ForeColor = System.Drawing.Color.Yellow
        Me.pObjAdj.Location = New System.Drawing.Point(0, 0)
        Me.pObjAdj.Name = "pObjAdj"
        Me.pObjAdj.Size = New System.Drawing.Size(1086, 280)
        Me.pObjAdj.TabIndex = 242
        '
        'imgAdjEffectTabMatrix
        '
        Me.imgAdjEffectTabMatrix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgAdjEffectTabMatrix.Image = My.Resources.Resources.TAB_Matrix_off
        Me.imgAdjEffectTabMatrix.Location = New System.Drawing.Point(865, 55)
        Me.imgAdjEffectTabMatrix.Name = "imgAdjEffectTabMatrix"
        Me.imgAdjEffectTabMatrix.Size = New System.Drawing.Size(53, 25)
        Me.imgAdjEffectTabMatrix.TabIndex = 10044
        Me.imgAdjEffectTabMatrix.TabStop = False
        Me.imgAdjEffectTabMatrix.Tag = "4"
        '
        'imgAdjEffectTabArbRot
        '
        Me.imgAdjEffectTabArbRot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgAdjEffectTabArbRot.Image = My.Resources.Resources.TAB_ArbRotation_Off
        Me.imgAdjEffectTabArbRot.Location = New System.Drawing.Point(810, 55)
        Me.imgAdjEffectTabArbRot.Name = "imgAdjEffectTabArbRot"
        Me.imgAdjEffectTabArbRot.Size = New System.Drawing.Size(53, 25)
        Me.imgAdjEffectTabArbRot.TabIndex = 10043
        Me.imgAdjEffectTabArbRot.TabStop = False
        Me.imgAdjEffectTabArbRot.Tag = "3"
        '
        'imgAdjEffectTabSRot
        '
        Me.imgAdjEffectTabSRot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgAdjEffectTabSRot.Image = My.Resources.Resources.TAB_ScaleRotate_Off
        Me.imgAdjEffectTabSRot.Location = New System.Drawing.Point(755, 55)
        Me.imgAdjEffectTabSRot.Name = "imgAdjEffectTabSRot"
        Me.imgAdjEffectTabSRot.Size = New System.Drawing.Size(53, 25)
        Me.imgAdjEffectTabSRot.TabIndex = 10042
        Me.imgAdjEffectTabSRot.TabStop = False
        Me.imgAdjEffectTabSRot.Tag = "2"
        '
        'lblCenter
        '
        Me.lblCenter.BackColor = System.Drawing.Color.Transparent
        Me.lblCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCenter.ForeColor = System.Drawing.Color.LightYellow
        Me.lblCenter.Location = New System.Drawing.Point(50, 76)
        Me.lblCenter.Name = "lblCenter"
        Me.lblCenter.Size = New System.Drawing.Size(38, 18)
        Me.lblCenter.TabIndex = 10037
        Me.lblCenter.Text = "Center"
        '
        'lblFlip
        '
        Me.lblFlip.BackColor = System.Drawing.Color.Transparent
        Me.lblFlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlip.ForeColor = System.Drawing.Color.LightYellow
        Me.lblFlip.Location = New System.Drawing.Point(50, 49)
        Me.lblFlip.Name = "lblFlip"
        Me.lblFlip.Size = New System.Drawing.Size(38, 18)
        Me.lblFlip.TabIndex = 10036
        Me.lblFlip.Text = "Flip"
        '
        'lblRound
        '
        Me.lblRound.BackColor = System.Drawing.Color.Transparent
        Me.lblRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRound.ForeColor = System.Drawing.Color.LightYellow
        Me.lblRound.Location = New System.Drawing.Point(50, 187)
        Me.lblRound.Name = "lblRound"
        Me.lblRound.Size = New System.Drawing.Size(42, 18)
        Me.lblRound.TabIndex = 10035
        Me.lblRound.Text = "Round"
        '
        'lblScale
        '
        Me.lblScale.BackColor = System.Drawing.Color.Transparent
        Me.lblScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScale.ForeColor = System.Drawing.Color.LightYellow
        Me.lblScale.Location = New System.Drawing.Point(50, 159)
        Me.lblScale.Name = "lblScale"
        Me.lblScale.Size = New System.Drawing.Size(42, 18)
        Me.lblScale.TabIndex = 10034
        Me.lblScale.Text = "Scale"
        '
        'lblRotate
        '
        Me.lblRotate.BackColor = System.Drawing.Color.Transparent
        Me.lblRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRotate.ForeColor = System.Drawing.Color.LightYellow
        Me.lblRotate.Location = New System.Drawing.Point(50, 134)
        Me.lblRotate.Name = "lblRotate"
        Me.lblRotate.Size = New System.Drawing.Size(42, 18)
        Me.lblRotate.TabIndex = 10033
        Me.lblRotate.Text = "Rotate"
        '
        'lblShift
        '
        Me.lblShift.BackColor = System.Drawing.Color.Transparent
        Me.lblShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift.ForeColor = System.Drawing.Color.LightYellow
        Me.lblShift.Location = New System.Drawing.Point(50, 108)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Size = New System.Drawing.Size(38, 18)
        Me.lblShift.TabIndex = 10032
        Me.lblShift.Text = "Shift"
        '
        'tinycheckon
        '
        Me.tinycheckon.BackColor = System.Drawing.Color.Transparent
        Me.tinycheckon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tinycheckon.Image = My.Resources.Resources.tinyCheckOn
        Me.tinycheckon.Location = New System.Drawing.Point(243, 16)
        Me.tinycheckon.Name = "tinycheckon"
        Me.tinycheckon.Size = New System.Drawing.Size(10, 10)
        Me.tinycheckon.TabIndex = 10031
        Me.tinycheckon.TabStop = False
        Me.tinycheckon.Visible = False
        '
        'tinycheckoff
        '
        Me.tinycheckoff.BackColor = System.Drawing.Color.Transparent
        Me.tinycheckoff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tinycheckoff.Image = My.Resources.Resources.tinyCheckOff
        Me.tinycheckoff.Location = New System.Drawing.Point(220, 16)
        Me.tinycheckoff.Name = "tinycheckoff"
        Me.tinycheckoff.Size = New System.Drawing.Size(10, 10)
        Me.tinycheckoff.TabIndex = 10030
        Me.tinycheckoff.TabStop = False
        Me.tinycheckoff.Visible = False
        '
        'pButtons2
        '
        Me.pButtons2.BackColor = System.Drawing.Color.Transparent
        Me.pButtons2.Controls.Add(Me.btnRemoveUnused)
        Me.pButtons2.Controls.Add(Me.btnRound)
        Me.pButtons2.Controls.Add(Me.btnShift)
        Me.pButtons2.Controls.Add(Me.btnRotate)
        Me.pButtons2.Controls.Add(Me.btnAutoScale)
        Me.pButtons2.Controls.Add(Me.btnScale)
        Me.pButtons2.Location = New System.Drawing.Point(515, 105)
        Me.pButtons2.Name = "pButtons2"
        Me.pButtons2.Size = New System.Drawing.Size(109, 140)
        Me.pButtons2.TabIndex = 10014
        Me.pButtons2.Visible = False
        '
        'btnRemoveUnused
        '
        Me.btnRemoveUnused.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRemoveUnused.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRemoveUnused.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnRemoveUnused.ForeColor = System.Drawing.Color.White
        Me.btnRemoveUnused.Location = New System.Drawing.Point(3, 3)
        Me.btnRemoveUnused.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRemoveUnused.Name = "btnRemoveUnused"
        Me.btnRemoveUnused.Size = New System.Drawing.Size(101, 22)
        Me.btnRemoveUnused.TabIndex = 246
        Me.btnRemoveUnused.Tag = "MeshAdjust"
        Me.btnRemoveUnused.Text = "Rem. Unused"
        Me.btnRemoveUnused.UseCompatibleTextRendering = True
        Me.btnRemoveUnused.UseVisualStyleBackColor = False
        '
        'btnRound
        '
        Me.btnRound.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRound.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnRound.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnRound.ForeColor = System.Drawing.Color.White
        Me.btnRound.Location = New System.Drawing.Point(3, 115)
        Me.btnRound.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRound.Name = "btnRound"
        Me.btnRound.Size = New System.Drawing.Size(101, 22)
        Me.btnRound.TabIndex = 251
        Me.btnRound.Tag = "MeshAdjust"
        Me.btnRound.Text = "Round"
        Me.btnRound.UseCompatibleTextRendering = True
        Me.btnRound.UseVisualStyleBackColor = False
        '
        'btnShift
        '
        Me.btnShift.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.btnShift.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShift.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnShift.ForeColor = System.Drawing.Color.White
        Me.btnShift.Location = New System.Drawing.Point(3, 31)
        Me.btnShift.Margin = New System.Windows.Forms.Padding(0)
        Me.btnShift.Name = "btnShift"
        Me.btnShift.Size = New System.Drawing.Size(101, 22)
        Me.btnShift.TabIndex = 250
        Me.btnShift.Tag = "MeshAdjust"
        Me.btnShift.Text = "Shift"
        Me.btnShift.UseCompatibleTextRendering = True
        Me.btnShift.UseVisualStyleBackColor = False
        '
        'btnRotate
        '
        Me.btnRotate.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.btnRotate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRotate.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnRotate.ForeColor = System.Drawing.Color.White
        Me.btnRotate.Location = New System.Drawing.Point(3, 59)
        Me.btnRotate.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRotate.Name = "btnRotate"
        Me.btnRotate.Size = New System.Drawing.Size(101, 22)
        Me.btnRotate.TabIndex = 249
        Me.btnRotate.Tag = "MeshAdjust"
        Me.btnRotate.Text = "Rotate"
        Me.btnRotate.UseCompatibleTextRendering = True
        Me.btnRotate.UseVisualStyleBackColor = False
        '
        'btnAutoScale
        '
        Me.btnAutoScale.BackColor = System.Drawing.Color.Purple
        Me.btnAutoScale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAutoScale.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnAutoScale.ForeColor = System.Drawing.Color.White
        Me.btnAutoScale.Location = New System.Drawing.Point(54, 87)
        Me.btnAutoScale.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAutoScale.Name = "btnAutoScale"
        Me.btnAutoScale.Size = New System.Drawing.Size(50, 22)
        Me.btnAutoScale.TabIndex = 248
        Me.btnAutoScale.Tag = "MeshAdjust"
        Me.btnAutoScale.Text = "Auto"
        Me.btnAutoScale.UseCompatibleTextRendering = True
        Me.btnAutoScale.UseVisualStyleBackColor = False
        '
        'btnScale
        '
        Me.btnScale.BackColor = System.Drawing.Color.Purple
        Me.btnScale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnScale.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnScale.ForeColor = System.Drawing.Color.White
        Me.btnScale.Location = New System.Drawing.Point(3, 87)
        Me.btnScale.Margin = New System.Windows.Forms.Padding(0)
        Me.btnScale.Name = "btnScale"
        Me.btnScale.Size = New System.Drawing.Size(52, 22)
        Me.btnScale.TabIndex = 247
        Me.btnScale.Tag = "MeshAdjust"
        Me.btnScale.Text = "Scale"
        Me.btnScale.UseCompatibleTextRendering = True
        Me.btnScale.UseVisualStyleBackColor = False
        '
        'lblSingleTransform
        '
        Me.lblSingleTransform.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSingleTransform.ForeColor = System.Drawing.Color.White
        Me.lblSingleTransform.Location = New System.Drawing.Point(280, 239)
        Me.lblSingleTransform.Name = "lblSingleTransform"
        Me.lblSingleTransform.Size = New System.Drawing.Size(122, 18)
        Me.lblSingleTransform.TabIndex = 10029
        Me.lblSingleTransform.Text = "Single Transform Mode"
        '
        'btnUndo
        '
        Me.btnUndo.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUndo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUndo.Enabled = False
        Me.btnUndo.Font = New System.Drawing.Font("Bebas", 11.25!)
        Me.btnUndo.ForeColor = System.Drawing.Color.White
        Me.btnUndo.Location = New System.Drawing.Point(109, 228)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(92, 36)
        Me.btnUndo.TabIndex = 10022
        Me.btnUndo.Tag = "MeshAdjust"
        Me.btnUndo.Text = "Undo"
        Me.btnUndo.UseCompatibleTextRendering = True
        Me.btnUndo.UseVisualStyleBackColor = False
        '
        'btnTransform
        '
        Me.btnTransform.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTransform.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTransform.Font = New System.Drawing.Font("Bebas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransform.ForeColor = System.Drawing.Color.White
        Me.btnTransform.Location = New System.Drawing.Point(14, 228)
        Me.btnTransform.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTransform.Name = "btnTransform"
        Me.btnTransform.Size = New System.Drawing.Size(92, 36)
        Me.btnTransform.TabIndex = 10021
        Me.btnTransform.Tag = "MeshAdjust"
        Me.btnTransform.Text = "Transform"
        Me.btnTransform.UseCompatibleTextRendering = True
        Me.btnTransform.UseVisualStyleBackColor = False
        '
        'btnAdjObjHelp
        '
        Me.btnAdjObjHelp.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnAdjObjHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdjObjHelp.FlatAppearance.BorderSize = 2
        Me.btnAdjObjHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdjObjHelp.ForeColor = System.Drawing.Color.White
        Me.btnAdjObjHelp.Location = New System.Drawing.Point(1009, 16)
        Me.btnAdjObjHelp.Name = "btnAdjObjHelp"
        Me.btnAdjObjHelp.Size = New System.Drawing.Size(27, 25)
        Me.btnAdjObjHelp.TabIndex = 10012
        Me.btnAdjObjHelp.Text = "?"
        Me.btnAdjObjHelp.UseVisualStyleBackColor = False
        Me.btnAdjObjHelp.Visible = False
        '
        'lblAdjEffectBorderRight
        '
        Me.lblAdjEffectBorderRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAdjEffectBorderRight.Location = New System.Drawing.Point(1043, 244)
        Me.lblAdjEffectBorderRight.Name = "lblAdjEffectBorderRight"
        Me.lblAdjEffectBorderRight.Size = New System.Drawing.Size(11, 42)
        Me.lblAdjEffectBorderRight.TabIndex = 10010
        '
        'lblAdjEffectBorderLeft
        '
        Me.lblAdjEffectBorderLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAdjEffectBorderLeft.Location = New System.Drawing.Point(1025, 244)
        Me.lblAdjEffectBorderLeft.Name = "lblAdjEffectBorderLeft"
        Me.lblAdjEffectBorderLeft.Size = New System.Drawing.Size(11, 42)
        Me.lblAdjEffectBorderLeft.TabIndex = 10009
        '
        'lblAdjEffectBorderBottom
        '
        Me.lblAdjEffectBorderBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAdjEffectBorderBottom.Location = New System.Drawing.Point(520, 258)
        Me.lblAdjEffectBorderBottom.Name = "lblAdjEffectBorderBottom"
        Me.lblAdjEffectBorderBottom.Size = New System.Drawing.Size(478, 10)
        Me.lblAdjEffectBorderBottom.TabIndex = 10008
        '
        'lblAdjEffectBorderTop
        '
        Me.lblAdjEffectBorderTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAdjEffectBorderTop.Location = New System.Drawing.Point(520, 244)
        Me.lblAdjEffectBorderTop.Name = "lblAdjEffectBorderTop"
        Me.lblAdjEffectBorderTop.Size = New System.Drawing.Size(478, 10)
        Me.lblAdjEffectBorderTop.TabIndex = 10007
        '
        'imgAdjEffectTabRipple
        '
        Me.imgAdjEffectTabRipple.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgAdjEffectTabRipple.Image = My.Resources.Resources.TAB_Ripple_off
        Me.imgAdjEffectTabRipple.Location = New System.Drawing.Point(700, 55)
        Me.imgAdjEffectTabRipple.Name = "imgAdjEffectTabRipple"
        Me.imgAdjEffectTabRipple.Size = New System.Drawing.Size(53, 25)
        Me.imgAdjEffectTabRipple.TabIndex = 10006
        Me.imgAdjEffectTabRipple.TabStop = False
        Me.imgAdjEffectTabRipple.Tag = "1"
        '
        'imgAdjEffectTabClone
        '
        Me.imgAdjEffectTabClone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgAdjEffectTabClone.Image = My.Resources.Resources.TAB_Clone_On
        Me.imgAdjEffectTabClone.Location = New System.Drawing.Point(645, 55)
        Me.imgAdjEffectTabClone.Name = "imgAdjEffectTabClone"
        Me.imgAdjEffectTabClone.Size = New System.Drawing.Size(53, 25)
        Me.imgAdjEffectTabClone.TabIndex = 10005
        Me.imgAdjEffectTabClone.TabStop = False
        Me.imgAdjEffectTabClone.Tag = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Khaki
        Me.Label1.Location = New System.Drawing.Point(680, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 31)
        Me.Label1.TabIndex = 10003
        Me.Label1.Text = "Mesh Adjustment Tools"
        '
        'btnCloseObjAdj
        '
        Me.btnCloseObjAdj.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCloseObjAdj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCloseObjAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseObjAdj.Location = New System.Drawing.Point(1046, 16)
        Me.btnCloseObjAdj.Name = "btnCloseObjAdj"
        Me.btnCloseObjAdj.Size = New System.Drawing.Size(27, 25)
        Me.btnCloseObjAdj.TabIndex = 200
        Me.btnCloseObjAdj.Text = "X"
        Me.btnCloseObjAdj.UseVisualStyleBackColor = False
        '
        'pButtons1
        '
        Me.pButtons1.BackColor = System.Drawing.Color.Transparent
        Me.pButtons1.Controls.Add(Me.btnCenterAll)
        Me.pButtons1.Controls.Add(Me.btnCenterZ)
        Me.pButtons1.Controls.Add(Me.btnCenterY)
        Me.pButtons1.Controls.Add(Me.btnCenterX)
        Me.pButtons1.Controls.Add(Me.btnFlipZ)
        Me.pButtons1.Controls.Add(Me.btnFlipY)
        Me.pButtons1.Controls.Add(Me.btnFlipX)
        Me.pButtons1.Location = New System.Drawing.Point(110, 38)
        Me.pButtons1.Name = "pButtons1"
        Me.pButtons1.Size = New System.Drawing.Size(384, 56)
        Me.pButtons1.TabIndex = 10015
        Me.pButtons1.Visible = False
        '
        'pCenterFlip
        '
        Me.pCenterFlip.BackColor = System.Drawing.Color.Transparent
        Me.pCenterFlip.Controls.Add(Me.bCenterZ)
        Me.pCenterFlip.Controls.Add(Me.bCenterY)
        Me.pCenterFlip.Controls.Add(Me.bCenterX)
        Me.pCenterFlip.Controls.Add(Me.bCenterAll)
        Me.pCenterFlip.Controls.Add(Me.bFlipZ)
        Me.pCenterFlip.Controls.Add(Me.bFlipY)
        Me.pCenterFlip.Controls.Add(Me.bFlipX)
        Me.pCenterFlip.Location = New System.Drawing.Point(88, 41)
        Me.pCenterFlip.Name = "pCenterFlip"
        Me.pCenterFlip.Size = New System.Drawing.Size(536, 61)
        Me.pCenterFlip.TabIndex = 10020
        '
        'pAdjEffectClone
        '
        Me.pAdjEffectClone.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pAdjEffectClone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pAdjEffectClone.Controls.Add(Me.btnClone)
        Me.pAdjEffectClone.Controls.Add(Me.lblAdjScaleClone)
        Me.pAdjEffectClone.Controls.Add(Me.lblAdjShiftClone)
        Me.pAdjEffectClone.Controls.Add(Me.cscale)
        Me.pAdjEffectClone.Controls.Add(Me.cshift)
        Me.pAdjEffectClone.Location = New System.Drawing.Point(640, 81)
        Me.pAdjEffectClone.Name = "pAdjEffectClone"
        Me.pAdjEffectClone.Size = New System.Drawing.Size(422, 159)
        Me.pAdjEffectClone.TabIndex = 10004
        '
        'btnClone
        '
        Me.btnClone.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnClone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClone.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnClone.ForeColor = System.Drawing.Color.White
        Me.btnClone.Location = New System.Drawing.Point(310, 99)
        Me.btnClone.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClone.Name = "btnClone"
        Me.btnClone.Size = New System.Drawing.Size(70, 34)
        Me.btnClone.TabIndex = 249
        Me.btnClone.Tag = "MeshClone"
        Me.btnClone.Text = "Clone"
        Me.btnClone.UseCompatibleTextRendering = True
        Me.btnClone.UseVisualStyleBackColor = False
        '
        'lblAdjScaleClone
        '
        Me.lblAdjScaleClone.AutoSize = True
        Me.lblAdjScaleClone.BackColor = System.Drawing.Color.Transparent
        Me.lblAdjScaleClone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjScaleClone.ForeColor = System.Drawing.Color.Black
        Me.lblAdjScaleClone.Location = New System.Drawing.Point(11, 62)
        Me.lblAdjScaleClone.Name = "lblAdjScaleClone"
        Me.lblAdjScaleClone.Size = New System.Drawing.Size(40, 20)
        Me.lblAdjScaleClone.TabIndex = 248
        Me.lblAdjScaleClone.Text = "Scale"
        Me.lblAdjScaleClone.UseCompatibleTextRendering = True
        '
        'lblAdjShiftClone
        '
        Me.lblAdjShiftClone.AutoSize = True
        Me.lblAdjShiftClone.BackColor = System.Drawing.Color.Transparent
        Me.lblAdjShiftClone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjShiftClone.ForeColor = System.Drawing.Color.Black
        Me.lblAdjShiftClone.Location = New System.Drawing.Point(13, 31)
        Me.lblAdjShiftClone.Name = "lblAdjShiftClone"
        Me.lblAdjShiftClone.Size = New System.Drawing.Size(33, 20)
        Me.lblAdjShiftClone.TabIndex = 245
        Me.lblAdjShiftClone.Text = "Shift"
        Me.lblAdjShiftClone.UseCompatibleTextRendering = True
        '
        'pAdjEffectMatrix
        '
        Me.pAdjEffectMatrix.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pAdjEffectMatrix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pAdjEffectMatrix.Controls.Add(Me.btnMatrixReset)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix4D)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix4C)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix4B)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix4A)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix3D)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix3C)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix3B)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix3A)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix2D)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix2C)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix2B)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix2A)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrixd)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrixC)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrixB)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrixA)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix1d)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix1c)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix1b)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrix4)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrix3)
        Me.pAdjEffectMatrix.Controls.Add(Me.Matrix1a)
        Me.pAdjEffectMatrix.Controls.Add(Me.btnMatrix)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrix2)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrix1)
        Me.pAdjEffectMatrix.Controls.Add(Me.lblMatrix)
        Me.pAdjEffectMatrix.Location = New System.Drawing.Point(640, 81)
        Me.pAdjEffectMatrix.Name = "pAdjEffectMatrix"
        Me.pAdjEffectMatrix.Size = New System.Drawing.Size(422, 159)
        Me.pAdjEffectMatrix.TabIndex = 10012
        '
        'btnMatrixReset
        '
        Me.btnMatrixReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMatrixReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMatrixReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMatrixReset.Location = New System.Drawing.Point(348, 119)
        Me.btnMatrixReset.Name = "btnMatrixReset"
        Me.btnMatrixReset.Size = New System.Drawing.Size(63, 25)
        Me.btnMatrixReset.TabIndex = 268
        Me.btnMatrixReset.Text = "Reset"
        Me.btnMatrixReset.UseCompatibleTextRendering = True
        Me.btnMatrixReset.UseVisualStyleBackColor = False
        '
        'lblMatrixd
        '
        Me.lblMatrixd.AutoSize = True
        Me.lblMatrixd.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrixd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrixd.ForeColor = System.Drawing.Color.Black
        Me.lblMatrixd.Location = New System.Drawing.Point(294, 10)
        Me.lblMatrixd.Name = "lblMatrixd"
        Me.lblMatrixd.Size = New System.Drawing.Size(17, 15)
        Me.lblMatrixd.TabIndex = 261
        Me.lblMatrixd.Text = "D"
        '
        'lblMatrixC
        '
        Me.lblMatrixC.AutoSize = True
        Me.lblMatrixC.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrixC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrixC.ForeColor = System.Drawing.Color.Black
        Me.lblMatrixC.Location = New System.Drawing.Point(214, 10)
        Me.lblMatrixC.Name = "lblMatrixC"
        Me.lblMatrixC.Size = New System.Drawing.Size(16, 15)
        Me.lblMatrixC.TabIndex = 260
        Me.lblMatrixC.Text = "C"
        '
        'lblMatrixB
        '
        Me.lblMatrixB.AutoSize = True
        Me.lblMatrixB.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrixB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrixB.ForeColor = System.Drawing.Color.Black
        Me.lblMatrixB.Location = New System.Drawing.Point(134, 10)
        Me.lblMatrixB.Name = "lblMatrixB"
        Me.lblMatrixB.Size = New System.Drawing.Size(16, 15)
        Me.lblMatrixB.TabIndex = 259
        Me.lblMatrixB.Text = "B"
        '
        'lblMatrixA
        '
        Me.lblMatrixA.AutoSize = True
        Me.lblMatrixA.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrixA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrixA.ForeColor = System.Drawing.Color.Black
        Me.lblMatrixA.Location = New System.Drawing.Point(54, 10)
        Me.lblMatrixA.Name = "lblMatrixA"
        Me.lblMatrixA.Size = New System.Drawing.Size(15, 15)
        Me.lblMatrixA.TabIndex = 258
        Me.lblMatrixA.Text = "A"
        '
        'lblMatrix4
        '
        Me.lblMatrix4.AutoSize = True
        Me.lblMatrix4.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrix4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix4.ForeColor = System.Drawing.Color.Black
        Me.lblMatrix4.Location = New System.Drawing.Point(6, 116)
        Me.lblMatrix4.Name = "lblMatrix4"
        Me.lblMatrix4.Size = New System.Drawing.Size(15, 15)
        Me.lblMatrix4.TabIndex = 254
        Me.lblMatrix4.Text = "4"
        '
        'lblMatrix3
        '
        Me.lblMatrix3.AutoSize = True
        Me.lblMatrix3.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrix3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix3.ForeColor = System.Drawing.Color.Black
        Me.lblMatrix3.Location = New System.Drawing.Point(6, 86)
        Me.lblMatrix3.Name = "lblMatrix3"
        Me.lblMatrix3.Size = New System.Drawing.Size(15, 15)
        Me.lblMatrix3.TabIndex = 253
        Me.lblMatrix3.Text = "3"
        '
        'btnMatrix
        '
        Me.btnMatrix.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMatrix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMatrix.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnMatrix.ForeColor = System.Drawing.Color.White
        Me.btnMatrix.Location = New System.Drawing.Point(349, 78)
        Me.btnMatrix.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMatrix.Name = "btnMatrix"
        Me.btnMatrix.Size = New System.Drawing.Size(60, 36)
        Me.btnMatrix.TabIndex = 267
        Me.btnMatrix.Tag = "MeshAdjust"
        Me.btnMatrix.Text = "Apply"
        Me.btnMatrix.UseCompatibleTextRendering = True
        Me.btnMatrix.UseVisualStyleBackColor = False
        '
        'lblMatrix2
        '
        Me.lblMatrix2.AutoSize = True
        Me.lblMatrix2.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrix2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix2.ForeColor = System.Drawing.Color.Black
        Me.lblMatrix2.Location = New System.Drawing.Point(6, 56)
        Me.lblMatrix2.Name = "lblMatrix2"
        Me.lblMatrix2.Size = New System.Drawing.Size(15, 15)
        Me.lblMatrix2.TabIndex = 248
        Me.lblMatrix2.Text = "2"
        '
        'lblMatrix1
        '
        Me.lblMatrix1.AutoSize = True
        Me.lblMatrix1.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrix1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix1.ForeColor = System.Drawing.Color.Black
        Me.lblMatrix1.Location = New System.Drawing.Point(6, 26)
        Me.lblMatrix1.Name = "lblMatrix1"
        Me.lblMatrix1.Size = New System.Drawing.Size(15, 15)
        Me.lblMatrix1.TabIndex = 245
        Me.lblMatrix1.Text = "1"
        '
        'lblMatrix
        '
        Me.lblMatrix.BackColor = System.Drawing.Color.Transparent
        Me.lblMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix.ForeColor = System.Drawing.Color.White
        Me.lblMatrix.Location = New System.Drawing.Point(346, 11)
        Me.lblMatrix.Name = "lblMatrix"
        Me.lblMatrix.Size = New System.Drawing.Size(71, 85)
        Me.lblMatrix.TabIndex = 10048
        Me.lblMatrix.Text = "Custom" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Matrix" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trans-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "formation"
        Me.lblMatrix.UseCompatibleTextRendering = True
        '
        'pAdjEffectRipple
        '
        Me.pAdjEffectRipple.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pAdjEffectRipple.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pAdjEffectRipple.Controls.Add(Me.lstAdjRippleAxis)
        Me.pAdjEffectRipple.Controls.Add(Me.lblAdjRippleAxis)
        Me.pAdjEffectRipple.Controls.Add(Me.lblAdjRippleShift)
        Me.pAdjEffectRipple.Controls.Add(Me.txtAdjRippleShift)
        Me.pAdjEffectRipple.Controls.Add(Me.txtAdjRippleAmplitude)
        Me.pAdjEffectRipple.Controls.Add(Me.txtAdjRippleWaveLength)
        Me.pAdjEffectRipple.Controls.Add(Me.btnAdjRipple)
        Me.pAdjEffectRipple.Controls.Add(Me.lblAdjRippleAmplitude)
        Me.pAdjEffectRipple.Controls.Add(Me.lblAdjRippleWaveLength)
        Me.pAdjEffectRipple.Location = New System.Drawing.Point(640, 81)
        Me.pAdjEffectRipple.Name = "pAdjEffectRipple"
        Me.pAdjEffectRipple.Size = New System.Drawing.Size(422, 159)
        Me.pAdjEffectRipple.TabIndex = 10011
        '
        'lstAdjRippleAxis
        '
        Me.lstAdjRippleAxis.BackColor = System.Drawing.Color.Black
        Me.lstAdjRippleAxis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lstAdjRippleAxis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstAdjRippleAxis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lstAdjRippleAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAdjRippleAxis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lstAdjRippleAxis.FormattingEnabled = True
        Me.lstAdjRippleAxis.Items.AddRange(New Object() {"X-Axis", "Y-Axis", "Z-Axis"})
        Me.lstAdjRippleAxis.Location = New System.Drawing.Point(310, 23)
        Me.lstAdjRippleAxis.Name = "lstAdjRippleAxis"
        Me.lstAdjRippleAxis.Size = New System.Drawing.Size(83, 21)
        Me.lstAdjRippleAxis.TabIndex = 255
        '
        'lblAdjRippleAxis
        '
        Me.lblAdjRippleAxis.AutoSize = True
        Me.lblAdjRippleAxis.BackColor = System.Drawing.Color.Transparent
        Me.lblAdjRippleAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjRippleAxis.ForeColor = System.Drawing.Color.Black
        Me.lblAdjRippleAxis.Location = New System.Drawing.Point(270, 24)
        Me.lblAdjRippleAxis.Name = "lblAdjRippleAxis"
        Me.lblAdjRippleAxis.Size = New System.Drawing.Size(29, 19)
        Me.lblAdjRippleAxis.TabIndex = 254
        Me.lblAdjRippleAxis.Text = "Axis"
        Me.lblAdjRippleAxis.UseCompatibleTextRendering = True
        '
        'lblAdjRippleShift
        '
        Me.lblAdjRippleShift.AutoSize = True
        Me.lblAdjRippleShift.BackColor = System.Drawing.Color.Transparent
        Me.lblAdjRippleShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjRippleShift.ForeColor = System.Drawing.Color.Black
        Me.lblAdjRippleShift.Location = New System.Drawing.Point(86, 95)
        Me.lblAdjRippleShift.Name = "lblAdjRippleShift"
        Me.lblAdjRippleShift.Size = New System.Drawing.Size(31, 19)
        Me.lblAdjRippleShift.TabIndex = 253
        Me.lblAdjRippleShift.Text = "Shift"
        Me.lblAdjRippleShift.UseCompatibleTextRendering = True
        '
        'btnAdjRipple
        '
        Me.btnAdjRipple.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnAdjRipple.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdjRipple.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnAdjRipple.ForeColor = System.Drawing.Color.White
        Me.btnAdjRipple.Location = New System.Drawing.Point(314, 75)
        Me.btnAdjRipple.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAdjRipple.Name = "btnAdjRipple"
        Me.btnAdjRipple.Size = New System.Drawing.Size(70, 36)
        Me.btnAdjRipple.TabIndex = 249
        Me.btnAdjRipple.Tag = "MeshRipple"
        Me.btnAdjRipple.Text = "Ripple"
        Me.btnAdjRipple.UseCompatibleTextRendering = True
        Me.btnAdjRipple.UseVisualStyleBackColor = False
        '
        'lblAdjRippleAmplitude
        '
        Me.lblAdjRippleAmplitude.AutoSize = True
        Me.lblAdjRippleAmplitude.BackColor = System.Drawing.Color.Transparent
        Me.lblAdjRippleAmplitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjRippleAmplitude.ForeColor = System.Drawing.Color.Black
        Me.lblAdjRippleAmplitude.Location = New System.Drawing.Point(55, 55)
        Me.lblAdjRippleAmplitude.Name = "lblAdjRippleAmplitude"
        Me.lblAdjRippleAmplitude.Size = New System.Drawing.Size(62, 19)
        Me.lblAdjRippleAmplitude.TabIndex = 248
        Me.lblAdjRippleAmplitude.Text = "Amplitude"
        Me.lblAdjRippleAmplitude.UseCompatibleTextRendering = True
        '
        'lblAdjRippleWaveLength
        '
        Me.lblAdjRippleWaveLength.AutoSize = True
        Me.lblAdjRippleWaveLength.BackColor = System.Drawing.Color.Transparent
        Me.lblAdjRippleWaveLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjRippleWaveLength.ForeColor = System.Drawing.Color.Black
        Me.lblAdjRippleWaveLength.Location = New System.Drawing.Point(42, 20)
        Me.lblAdjRippleWaveLength.Name = "lblAdjRippleWaveLength"
        Me.lblAdjRippleWaveLength.Size = New System.Drawing.Size(76, 19)
        Me.lblAdjRippleWaveLength.TabIndex = 245
        Me.lblAdjRippleWaveLength.Text = "Wave length"
        Me.lblAdjRippleWaveLength.UseCompatibleTextRendering = True
        '
        'bSingleTransform
        '
        Me.bSingleTransform.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.bSingleTransform.Checked = True
        Me.bSingleTransform.EnableTabstops = False
        Me.bSingleTransform.Label = ""
        Me.bSingleTransform.LabelFont = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bSingleTransform.LabelForeColor = System.Drawing.Color.Yellow
        Me.bSingleTransform.Location = New System.Drawing.Point(404, 234)
        Me.bSingleTransform.Name = "bSingleTransform"
        Me.bSingleTransform.Size = New System.Drawing.Size(79, 24)
        Me.bSingleTransform.TabIndex = 10023
        '
        'aprecision
        '
        Me.aprecision.BackColor = System.Drawing.Color.Transparent
        Me.aprecision.Location = New System.Drawing.Point(120, 185)
        Me.aprecision.Name = "aprecision"
        Me.aprecision.Precision = -1
        Me.aprecision.Size = New System.Drawing.Size(286, 40)
        Me.aprecision.TabIndex = 10013
        '
        'rotate
        '
        Me.rotate.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.rotate.AutoSize = True
        Me.rotate.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rotate.DrawingColor = System.Drawing.Color.White
        Me.rotate.ForeColor = System.Drawing.Color.White
        Me.rotate.InputBackColor = System.Drawing.Color.Black
        Me.rotate.InputFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.rotate.InputForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rotate.LabelFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.rotate.LabelForeColor = System.Drawing.Color.Yellow
        Me.rotate.Location = New System.Drawing.Point(80, 127)
        Me.rotate.Name = "rotate"
        Me.rotate.ShowAxisLabels = True
        Me.rotate.Size = New System.Drawing.Size(378, 29)
        Me.rotate.TabIndex = 237
        Me.rotate.XAngle = 0
        Me.rotate.YAngle = 0
        Me.rotate.ZAngle = 0
        '
        'scaleo
        '
        Me.scaleo.Auto = False
        Me.scaleo.AutoSize = True
        Me.scaleo.AutovalidateValues = True
        Me.scaleo.BackColor = System.Drawing.Color.Transparent
        Me.scaleo.DataType = MyControls.Globals.DataTypes.UnsignedLong
        Me.scaleo.DefaultValue = 1
        Me.scaleo.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.scaleo.ErrorForeColor = System.Drawing.Color.White
        Me.scaleo.ExtendedCheck = MyControls.Globals.ExtendedCheck.NoZero
        Me.scaleo.LabelFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.scaleo.LabelFontColor = System.Drawing.Color.Yellow
        Me.scaleo.LabelValue1 = "X:"
        Me.scaleo.LabelValue2 = "Y:"
        Me.scaleo.LabelValue3 = "Z:"
        Me.scaleo.Location = New System.Drawing.Point(80, 155)
        Me.scaleo.Name = "scaleo"
        Me.scaleo.PanelBackColor = System.Drawing.Color.Transparent
        Me.scaleo.PanelForeColor = System.Drawing.Color.Empty
        Me.scaleo.Prop = False
        Me.scaleo.Scale = 1.0R
        Me.scaleo.ShowAuto = True
        Me.scaleo.ShowProp = True
        Me.scaleo.Size = New System.Drawing.Size(423, 29)
        Me.scaleo.TabIndex = 236
        Me.scaleo.TextBackColor = System.Drawing.Color.Black
        Me.scaleo.TextForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.scaleo.X = 1.0R
        Me.scaleo.Y = 1.0R
        Me.scaleo.Z = 1.0R
        '
        'shift
        '
        Me.shift.Auto = False
        Me.shift.AutoSize = True
        Me.shift.AutovalidateValues = True
        Me.shift.BackColor = System.Drawing.Color.Transparent
        Me.shift.DataType = MyControls.Globals.DataTypes.SignedLong
        Me.shift.DefaultValue = 0
        Me.shift.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.shift.ErrorForeColor = System.Drawing.Color.White
        Me.shift.ExtendedCheck = MyControls.Globals.ExtendedCheck.None
        Me.shift.LabelFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.shift.LabelFontColor = System.Drawing.Color.Yellow
        Me.shift.LabelValue1 = "X:"
        Me.shift.LabelValue2 = "Y:"
        Me.shift.LabelValue3 = "Z:"
        Me.shift.Location = New System.Drawing.Point(80, 101)
        Me.shift.Name = "shift"
        Me.shift.PanelBackColor = System.Drawing.Color.Transparent
        Me.shift.PanelForeColor = System.Drawing.Color.Empty
        Me.shift.Prop = False
        Me.shift.Scale = 0.0R
        Me.shift.ShowAuto = False
        Me.shift.ShowProp = False
        Me.shift.Size = New System.Drawing.Size(378, 29)
        Me.shift.TabIndex = 235
        Me.shift.TextBackColor = System.Drawing.Color.Black
        Me.shift.TextForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.shift.X = 0.0R
        Me.shift.Y = 0.0R
        Me.shift.Z = 0.0R
        '
        'bCenterZ
        '
        Me.bCenterZ.BackColor = System.Drawing.Color.Transparent
        Me.bCenterZ.Checked = False
        Me.bCenterZ.EnableTabstops = False
        Me.bCenterZ.Label = "Z:"
        Me.bCenterZ.LabelFont = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bCenterZ.LabelForeColor = System.Drawing.Color.Yellow
        Me.bCenterZ.Location = New System.Drawing.Point(233, 32)
        Me.bCenterZ.Name = "bCenterZ"
        Me.bCenterZ.Size = New System.Drawing.Size(109, 24)
        Me.bCenterZ.TabIndex = 10026
        '
        'bCenterY
        '
        Me.bCenterY.BackColor = System.Drawing.Color.Transparent
        Me.bCenterY.Checked = False
        Me.bCenterY.EnableTabstops = False
        Me.bCenterY.Label = "Y:"
        Me.bCenterY.LabelFont = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bCenterY.LabelForeColor = System.Drawing.Color.Yellow
        Me.bCenterY.Location = New System.Drawing.Point(118, 32)
        Me.bCenterY.Name = "bCenterY"
        Me.bCenterY.Size = New System.Drawing.Size(109, 24)
        Me.bCenterY.TabIndex = 10025
        '
        'bCenterX
        '
        Me.bCenterX.BackColor = System.Drawing.Color.Transparent
        Me.bCenterX.Checked = False
        Me.bCenterX.EnableTabstops = False
        Me.bCenterX.Label = "X:"
        Me.bCenterX.LabelFont = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bCenterX.LabelForeColor = System.Drawing.Color.Yellow
        Me.bCenterX.Location = New System.Drawing.Point(3, 32)
        Me.bCenterX.Name = "bCenterX"
        Me.bCenterX.Size = New System.Drawing.Size(109, 24)
        Me.bCenterX.TabIndex = 10024
        '
        'bCenterAll
        '
        Me.bCenterAll.BackColor = System.Drawing.Color.Transparent
        Me.bCenterAll.Checked = False
        Me.bCenterAll.EnableTabstops = False
        Me.bCenterAll.Label = "All"
        Me.bCenterAll.LabelFont = New System.Drawing.Font("Lucida Console", 8.0!, System.Drawing.FontStyle.Bold)
        Me.bCenterAll.LabelForeColor = System.Drawing.Color.White
        Me.bCenterAll.Location = New System.Drawing.Point(359, 32)
        Me.bCenterAll.Name = "bCenterAll"
        Me.bCenterAll.Size = New System.Drawing.Size(109, 24)
        Me.bCenterAll.TabIndex = 10023
        '
        'bFlipZ
        '
        Me.bFlipZ.BackColor = System.Drawing.Color.Transparent
        Me.bFlipZ.Checked = False
        Me.bFlipZ.EnableTabstops = False
        Me.bFlipZ.Label = "Z:"
        Me.bFlipZ.LabelFont = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bFlipZ.LabelForeColor = System.Drawing.Color.Yellow
        Me.bFlipZ.Location = New System.Drawing.Point(233, 4)
        Me.bFlipZ.Name = "bFlipZ"
        Me.bFlipZ.Size = New System.Drawing.Size(109, 24)
        Me.bFlipZ.TabIndex = 10022
        '
        'bFlipY
        '
        Me.bFlipY.BackColor = System.Drawing.Color.Transparent
        Me.bFlipY.Checked = False
        Me.bFlipY.EnableTabstops = False
        Me.bFlipY.Label = "Y:"
        Me.bFlipY.LabelFont = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bFlipY.LabelForeColor = System.Drawing.Color.Yellow
        Me.bFlipY.Location = New System.Drawing.Point(118, 4)
        Me.bFlipY.Name = "bFlipY"
        Me.bFlipY.Size = New System.Drawing.Size(109, 24)
        Me.bFlipY.TabIndex = 10021
        '
        'bFlipX
        '
        Me.bFlipX.BackColor = System.Drawing.Color.Transparent
        Me.bFlipX.Checked = False
        Me.bFlipX.EnableTabstops = False
        Me.bFlipX.Label = "X:"
        Me.bFlipX.LabelFont = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bFlipX.LabelForeColor = System.Drawing.Color.Yellow
        Me.bFlipX.Location = New System.Drawing.Point(3, 4)
        Me.bFlipX.Name = "bFlipX"
        Me.bFlipX.Size = New System.Drawing.Size(109, 24)
        Me.bFlipX.TabIndex = 10020
        '
        'pAdjEffectArbRotation
        '
        Me.pAdjEffectArbRotation.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pAdjEffectArbRotation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pAdjEffectArbRotation.Controls.Add(Me.lblArbRotate)
        Me.pAdjEffectArbRotation.Controls.Add(Me.btnArbRotate)
        Me.pAdjEffectArbRotation.Controls.Add(Me.lblArbRotateAmount)
        Me.pAdjEffectArbRotation.Controls.Add(Me.ArbRotateAmount)
        Me.pAdjEffectArbRotation.Controls.Add(Me.lblARAxis)
        Me.pAdjEffectArbRotation.Controls.Add(Me.ArbRotateAxis)
        Me.pAdjEffectArbRotation.Location = New System.Drawing.Point(640, 81)
        Me.pAdjEffectArbRotation.Name = "pAdjEffectArbRotation"
        Me.pAdjEffectArbRotation.SettKey = ""
        Me.pAdjEffectArbRotation.Size = New System.Drawing.Size(422, 159)
        Me.pAdjEffectArbRotation.TabIndex = 10041
        Me.pAdjEffectArbRotation.Tag = Nothing
        '
        'lblArbRotate
        '
        Me.lblArbRotate.BackColor = System.Drawing.Color.Transparent
        Me.lblArbRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArbRotate.ForeColor = System.Drawing.Color.White
        Me.lblArbRotate.Location = New System.Drawing.Point(20, 92)
        Me.lblArbRotate.Name = "lblArbRotate"
        Me.lblArbRotate.Size = New System.Drawing.Size(224, 42)
        Me.lblArbRotate.TabIndex = 10047
        Me.lblArbRotate.Text = "Rotate Object Around an Arbitratrary Rotation Axis in 3D Space"
        '
        'btnArbRotate
        '
        Me.btnArbRotate.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnArbRotate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnArbRotate.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnArbRotate.ForeColor = System.Drawing.Color.White
        Me.btnArbRotate.Location = New System.Drawing.Point(293, 70)
        Me.btnArbRotate.Margin = New System.Windows.Forms.Padding(0)
        Me.btnArbRotate.Name = "btnArbRotate"
        Me.btnArbRotate.Size = New System.Drawing.Size(87, 36)
        Me.btnArbRotate.TabIndex = 10046
        Me.btnArbRotate.Tag = "MeshAdjust"
        Me.btnArbRotate.Text = "Rotate"
        Me.btnArbRotate.UseCompatibleTextRendering = True
        Me.btnArbRotate.UseVisualStyleBackColor = False
        '
        'lblArbRotateAmount
        '
        Me.lblArbRotateAmount.BackColor = System.Drawing.Color.Transparent
        Me.lblArbRotateAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArbRotateAmount.ForeColor = System.Drawing.Color.Black
        Me.lblArbRotateAmount.Location = New System.Drawing.Point(25, 55)
        Me.lblArbRotateAmount.Name = "lblArbRotateAmount"
        Me.lblArbRotateAmount.Size = New System.Drawing.Size(58, 18)
        Me.lblArbRotateAmount.TabIndex = 10045
        Me.lblArbRotateAmount.Text = "Amount"
        Me.ToolTip1.SetToolTip(Me.lblArbRotateAmount, "Rotation Amount in Radians" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by which to Rotate the Object" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "around the Rotation Axis")
        '
        'ArbRotateAmount
        '
        Me.ArbRotateAmount.Autovalidate = True
        Me.ArbRotateAmount.BackColor = System.Drawing.Color.Black
        Me.ArbRotateAmount.BaseType = System.TypeCode.[Double]
        Me.ArbRotateAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArbRotateAmount.datatype = MyControls.Globals.DataTypes.UnsignedLong
        Me.ArbRotateAmount.DefaultValue = 0
        Me.ArbRotateAmount.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.ArbRotateAmount.ErrorForeColor = System.Drawing.Color.White
        Me.ArbRotateAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArbRotateAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ArbRotateAmount.isError = False
        Me.ArbRotateAmount.Location = New System.Drawing.Point(90, 52)
        Me.ArbRotateAmount.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.ArbRotateAmount.Name = "ArbRotateAmount"
        Me.ArbRotateAmount.NormalBackColor = System.Drawing.Color.Black
        Me.ArbRotateAmount.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ArbRotateAmount.RegExCheck = "^((\d+(\.\d*)?)|((\d*\.)?\d+))$"
        Me.ArbRotateAmount.Size = New System.Drawing.Size(56, 21)
        Me.ArbRotateAmount.TabIndex = 10044
        Me.ArbRotateAmount.Text = "1.0"
        Me.ArbRotateAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ArbRotateAmount.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.NoZero
        '
        'lblARAxis
        '
        Me.lblARAxis.BackColor = System.Drawing.Color.Transparent
        Me.lblARAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblARAxis.ForeColor = System.Drawing.Color.Black
        Me.lblARAxis.Location = New System.Drawing.Point(6, 20)
        Me.lblARAxis.Name = "lblARAxis"
        Me.lblARAxis.Size = New System.Drawing.Size(58, 18)
        Me.lblARAxis.TabIndex = 10043
        Me.lblARAxis.Text = "Rot.Axis"
        Me.lblARAxis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblARAxis, "Rotation Axis Coordinates")
        Me.lblARAxis.UseCompatibleTextRendering = True
        '
        'ArbRotateAxis
        '
        Me.ArbRotateAxis.Auto = False
        Me.ArbRotateAxis.AutoSize = True
        Me.ArbRotateAxis.AutovalidateValues = True
        Me.ArbRotateAxis.BackColor = System.Drawing.Color.Transparent
        Me.ArbRotateAxis.DataType = MyControls.Globals.DataTypes.SignedLong
        Me.ArbRotateAxis.DefaultValue = 0
        Me.ArbRotateAxis.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.ArbRotateAxis.ErrorForeColor = System.Drawing.Color.White
        Me.ArbRotateAxis.ExtendedCheck = MyControls.Globals.ExtendedCheck.None
        Me.ArbRotateAxis.LabelFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ArbRotateAxis.LabelFontColor = System.Drawing.Color.Black
        Me.ArbRotateAxis.LabelValue1 = "X:"
        Me.ArbRotateAxis.LabelValue2 = "Y:"
        Me.ArbRotateAxis.LabelValue3 = "Z:"
        Me.ArbRotateAxis.Location = New System.Drawing.Point(49, 17)
        Me.ArbRotateAxis.Name = "ArbRotateAxis"
        Me.ArbRotateAxis.PanelBackColor = System.Drawing.Color.Transparent
        Me.ArbRotateAxis.PanelForeColor = System.Drawing.Color.Empty
        Me.ArbRotateAxis.Prop = False
        Me.ArbRotateAxis.Scale = 0.0R
        Me.ArbRotateAxis.ShowAuto = False
        Me.ArbRotateAxis.ShowProp = False
        Me.ArbRotateAxis.Size = New System.Drawing.Size(378, 29)
        Me.ArbRotateAxis.TabIndex = 10042
        Me.ArbRotateAxis.TextBackColor = System.Drawing.Color.Black
        Me.ArbRotateAxis.TextForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ArbRotateAxis.X = 0.0R
        Me.ArbRotateAxis.Y = 0.0R
        Me.ArbRotateAxis.Z = 0.0R
        '
        'pAdjEffectScaleRotate
        '
        Me.pAdjEffectScaleRotate.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pAdjEffectScaleRotate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pAdjEffectScaleRotate.Controls.Add(Me.lblSR)
        Me.pAdjEffectScaleRotate.Controls.Add(Me.btnScaleRotate)
        Me.pAdjEffectScaleRotate.Controls.Add(Me.lblSRAmount)
        Me.pAdjEffectScaleRotate.Controls.Add(Me.ScaleRotationAmount)
        Me.pAdjEffectScaleRotate.Controls.Add(Me.lblSRAxis)
        Me.pAdjEffectScaleRotate.Controls.Add(Me.ScaleRotationAxis)
        Me.pAdjEffectScaleRotate.Controls.Add(Me.Label2)
        Me.pAdjEffectScaleRotate.Controls.Add(Me.ScaleRotationScale)
        Me.pAdjEffectScaleRotate.Location = New System.Drawing.Point(640, 81)
        Me.pAdjEffectScaleRotate.Name = "pAdjEffectScaleRotate"
        Me.pAdjEffectScaleRotate.SettKey = ""
        Me.pAdjEffectScaleRotate.Size = New System.Drawing.Size(422, 159)
        Me.pAdjEffectScaleRotate.TabIndex = 10038
        Me.pAdjEffectScaleRotate.Tag = Nothing
        '
        'lblSR
        '
        Me.lblSR.BackColor = System.Drawing.Color.Transparent
        Me.lblSR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSR.ForeColor = System.Drawing.Color.White
        Me.lblSR.Location = New System.Drawing.Point(10, 110)
        Me.lblSR.Name = "lblSR"
        Me.lblSR.Size = New System.Drawing.Size(267, 38)
        Me.lblSR.TabIndex = 10048
        Me.lblSR.Text = "Scale Rotate Object. Apply a Rotation to the Scale Vector before it is applied to " & _
            "the Object"
        Me.lblSR.UseCompatibleTextRendering = True
        '
        'btnScaleRotate
        '
        Me.btnScaleRotate.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnScaleRotate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnScaleRotate.Font = New System.Drawing.Font("Bebas", 10.0!)
        Me.btnScaleRotate.ForeColor = System.Drawing.Color.White
        Me.btnScaleRotate.Location = New System.Drawing.Point(290, 104)
        Me.btnScaleRotate.Margin = New System.Windows.Forms.Padding(0)
        Me.btnScaleRotate.Name = "btnScaleRotate"
        Me.btnScaleRotate.Size = New System.Drawing.Size(116, 36)
        Me.btnScaleRotate.TabIndex = 10040
        Me.btnScaleRotate.Tag = "MeshAdjust"
        Me.btnScaleRotate.Text = "Scale Rotate"
        Me.btnScaleRotate.UseCompatibleTextRendering = True
        Me.btnScaleRotate.UseVisualStyleBackColor = False
        '
        'lblSRAmount
        '
        Me.lblSRAmount.BackColor = System.Drawing.Color.Transparent
        Me.lblSRAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSRAmount.ForeColor = System.Drawing.Color.Black
        Me.lblSRAmount.Location = New System.Drawing.Point(55, 82)
        Me.lblSRAmount.Name = "lblSRAmount"
        Me.lblSRAmount.Size = New System.Drawing.Size(58, 18)
        Me.lblSRAmount.TabIndex = 10039
        Me.lblSRAmount.Text = "Amount"
        Me.ToolTip1.SetToolTip(Me.lblSRAmount, "Rotation Amount in Radians" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by which to Rotate the Scale Vector" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aroun" & _
                "d the Rotation Axis")
        Me.lblSRAmount.UseCompatibleTextRendering = True
        '
        'ScaleRotationAmount
        '
        Me.ScaleRotationAmount.Autovalidate = True
        Me.ScaleRotationAmount.BackColor = System.Drawing.Color.Black
        Me.ScaleRotationAmount.BaseType = System.TypeCode.[Double]
        Me.ScaleRotationAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScaleRotationAmount.datatype = MyControls.Globals.DataTypes.UnsignedLong
        Me.ScaleRotationAmount.DefaultValue = 0
        Me.ScaleRotationAmount.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.ScaleRotationAmount.ErrorForeColor = System.Drawing.Color.White
        Me.ScaleRotationAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleRotationAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ScaleRotationAmount.isError = False
        Me.ScaleRotationAmount.Location = New System.Drawing.Point(118, 81)
        Me.ScaleRotationAmount.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.ScaleRotationAmount.Name = "ScaleRotationAmount"
        Me.ScaleRotationAmount.NormalBackColor = System.Drawing.Color.Black
        Me.ScaleRotationAmount.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ScaleRotationAmount.RegExCheck = "^((\d+(\.\d*)?)|((\d*\.)?\d+))$"
        Me.ScaleRotationAmount.Size = New System.Drawing.Size(56, 21)
        Me.ScaleRotationAmount.TabIndex = 10038
        Me.ScaleRotationAmount.Text = "1.0"
        Me.ScaleRotationAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ScaleRotationAmount.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.NoZero
        '
        'lblSRAxis
        '
        Me.lblSRAxis.BackColor = System.Drawing.Color.Transparent
        Me.lblSRAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSRAxis.ForeColor = System.Drawing.Color.Black
        Me.lblSRAxis.Location = New System.Drawing.Point(20, 53)
        Me.lblSRAxis.Name = "lblSRAxis"
        Me.lblSRAxis.Size = New System.Drawing.Size(60, 18)
        Me.lblSRAxis.TabIndex = 10037
        Me.lblSRAxis.Text = "Rot.Axis"
        Me.ToolTip1.SetToolTip(Me.lblSRAxis, "Rotation Axis Coordinates")
        '
        'ScaleRotationAxis
        '
        Me.ScaleRotationAxis.Auto = False
        Me.ScaleRotationAxis.AutoSize = True
        Me.ScaleRotationAxis.AutovalidateValues = True
        Me.ScaleRotationAxis.BackColor = System.Drawing.Color.Transparent
        Me.ScaleRotationAxis.DataType = MyControls.Globals.DataTypes.SignedLong
        Me.ScaleRotationAxis.DefaultValue = 0
        Me.ScaleRotationAxis.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.ScaleRotationAxis.ErrorForeColor = System.Drawing.Color.White
        Me.ScaleRotationAxis.ExtendedCheck = MyControls.Globals.ExtendedCheck.None
        Me.ScaleRotationAxis.LabelFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ScaleRotationAxis.LabelFontColor = System.Drawing.Color.Black
        Me.ScaleRotationAxis.LabelValue1 = "X:"
        Me.ScaleRotationAxis.LabelValue2 = "Y:"
        Me.ScaleRotationAxis.LabelValue3 = "Z:"
        Me.ScaleRotationAxis.Location = New System.Drawing.Point(77, 46)
        Me.ScaleRotationAxis.Name = "ScaleRotationAxis"
        Me.ScaleRotationAxis.PanelBackColor = System.Drawing.Color.Transparent
        Me.ScaleRotationAxis.PanelForeColor = System.Drawing.Color.Empty
        Me.ScaleRotationAxis.Prop = False
        Me.ScaleRotationAxis.Scale = 0.0R
        Me.ScaleRotationAxis.ShowAuto = False
        Me.ScaleRotationAxis.ShowProp = False
        Me.ScaleRotationAxis.Size = New System.Drawing.Size(378, 29)
        Me.ScaleRotationAxis.TabIndex = 10036
        Me.ScaleRotationAxis.TextBackColor = System.Drawing.Color.Black
        Me.ScaleRotationAxis.TextForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ScaleRotationAxis.X = 0.0R
        Me.ScaleRotationAxis.Y = 0.0R
        Me.ScaleRotationAxis.Z = 0.0R
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(30, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 18)
        Me.Label2.TabIndex = 10035
        Me.Label2.Text = "Scale"
        Me.ToolTip1.SetToolTip(Me.Label2, "Scale value at which To apply the rotation to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "before it is used to scale the object")
        '
        'ScaleRotationScale
        '
        Me.ScaleRotationScale.Auto = False
        Me.ScaleRotationScale.AutoSize = True
        Me.ScaleRotationScale.AutovalidateValues = True
        Me.ScaleRotationScale.BackColor = System.Drawing.Color.Transparent
        Me.ScaleRotationScale.DataType = MyControls.Globals.DataTypes.UnsignedLong
        Me.ScaleRotationScale.DefaultValue = 1
        Me.ScaleRotationScale.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.ScaleRotationScale.ErrorForeColor = System.Drawing.Color.White
        Me.ScaleRotationScale.ExtendedCheck = MyControls.Globals.ExtendedCheck.NoZero
        Me.ScaleRotationScale.LabelFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ScaleRotationScale.LabelFontColor = System.Drawing.Color.Black
        Me.ScaleRotationScale.LabelValue1 = "X:"
        Me.ScaleRotationScale.LabelValue2 = "Y:"
        Me.ScaleRotationScale.LabelValue3 = "Z:"
        Me.ScaleRotationScale.Location = New System.Drawing.Point(77, 13)
        Me.ScaleRotationScale.Name = "ScaleRotationScale"
        Me.ScaleRotationScale.PanelBackColor = System.Drawing.Color.Transparent
        Me.ScaleRotationScale.PanelForeColor = System.Drawing.Color.Empty
        Me.ScaleRotationScale.Prop = False
        Me.ScaleRotationScale.Scale = 1.0R
        Me.ScaleRotationScale.ShowAuto = False
        Me.ScaleRotationScale.ShowProp = False
        Me.ScaleRotationScale.Size = New System.Drawing.Size(378, 29)
        Me.ScaleRotationScale.TabIndex = 237
        Me.ScaleRotationScale.TextBackColor = System.Drawing.Color.Black
        Me.ScaleRotationScale.TextForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ScaleRotationScale.X = 1.0R
        Me.ScaleRotationScale.Y = 1.0R
        Me.ScaleRotationScale.Z = 1.0R
        '
        'Matrix4D
        '
        Me.Matrix4D.Autovalidate = True
        Me.Matrix4D.BackColor = System.Drawing.Color.Black
        Me.Matrix4D.BaseType = System.TypeCode.[Double]
        Me.Matrix4D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix4D.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix4D.DefaultValue = 0
        Me.Matrix4D.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix4D.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix4D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matrix4D.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix4D.isError = False
        Me.Matrix4D.Location = New System.Drawing.Point(264, 114)
        Me.Matrix4D.Name = "Matrix4D"
        Me.Matrix4D.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix4D.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix4D.RegExCheck = ""
        Me.Matrix4D.Size = New System.Drawing.Size(70, 20)
        Me.Matrix4D.TabIndex = 266
        Me.Matrix4D.Text = "1.0"
        Me.Matrix4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix4D.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix4C
        '
        Me.Matrix4C.Autovalidate = True
        Me.Matrix4C.BackColor = System.Drawing.Color.Black
        Me.Matrix4C.BaseType = System.TypeCode.[Double]
        Me.Matrix4C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix4C.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix4C.DefaultValue = 0
        Me.Matrix4C.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix4C.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix4C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matrix4C.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix4C.isError = False
        Me.Matrix4C.Location = New System.Drawing.Point(184, 114)
        Me.Matrix4C.Name = "Matrix4C"
        Me.Matrix4C.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix4C.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix4C.RegExCheck = ""
        Me.Matrix4C.Size = New System.Drawing.Size(70, 20)
        Me.Matrix4C.TabIndex = 264
        Me.Matrix4C.Text = "0.0"
        Me.Matrix4C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix4C.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix4B
        '
        Me.Matrix4B.Autovalidate = True
        Me.Matrix4B.BackColor = System.Drawing.Color.Black
        Me.Matrix4B.BaseType = System.TypeCode.[Double]
        Me.Matrix4B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix4B.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix4B.DefaultValue = 0
        Me.Matrix4B.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix4B.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix4B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Matrix4B.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix4B.isError = False
        Me.Matrix4B.Location = New System.Drawing.Point(104, 114)
        Me.Matrix4B.Name = "Matrix4B"
        Me.Matrix4B.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix4B.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix4B.RegExCheck = ""
        Me.Matrix4B.Size = New System.Drawing.Size(70, 20)
        Me.Matrix4B.TabIndex = 263
        Me.Matrix4B.Text = "0.0"
        Me.Matrix4B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix4B.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix4A
        '
        Me.Matrix4A.Autovalidate = True
        Me.Matrix4A.BackColor = System.Drawing.Color.Black
        Me.Matrix4A.BaseType = System.TypeCode.[Double]
        Me.Matrix4A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix4A.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix4A.DefaultValue = 0
        Me.Matrix4A.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix4A.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix4A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Matrix4A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix4A.isError = False
        Me.Matrix4A.Location = New System.Drawing.Point(24, 114)
        Me.Matrix4A.Name = "Matrix4A"
        Me.Matrix4A.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix4A.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix4A.RegExCheck = ""
        Me.Matrix4A.Size = New System.Drawing.Size(70, 20)
        Me.Matrix4A.TabIndex = 262
        Me.Matrix4A.Text = "0.0"
        Me.Matrix4A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix4A.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix3D
        '
        Me.Matrix3D.Autovalidate = True
        Me.Matrix3D.BackColor = System.Drawing.Color.Black
        Me.Matrix3D.BaseType = System.TypeCode.[Double]
        Me.Matrix3D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix3D.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix3D.DefaultValue = 0
        Me.Matrix3D.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix3D.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix3D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matrix3D.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix3D.isError = False
        Me.Matrix3D.Location = New System.Drawing.Point(264, 86)
        Me.Matrix3D.Name = "Matrix3D"
        Me.Matrix3D.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix3D.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix3D.RegExCheck = ""
        Me.Matrix3D.Size = New System.Drawing.Size(70, 20)
        Me.Matrix3D.TabIndex = 261
        Me.Matrix3D.Text = "0.0"
        Me.Matrix3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix3D.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix3C
        '
        Me.Matrix3C.Autovalidate = True
        Me.Matrix3C.BackColor = System.Drawing.Color.Black
        Me.Matrix3C.BaseType = System.TypeCode.[Double]
        Me.Matrix3C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix3C.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix3C.DefaultValue = 0
        Me.Matrix3C.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix3C.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix3C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matrix3C.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix3C.isError = False
        Me.Matrix3C.Location = New System.Drawing.Point(184, 86)
        Me.Matrix3C.Name = "Matrix3C"
        Me.Matrix3C.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix3C.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix3C.RegExCheck = ""
        Me.Matrix3C.Size = New System.Drawing.Size(70, 20)
        Me.Matrix3C.TabIndex = 260
        Me.Matrix3C.Text = "1.0"
        Me.Matrix3C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix3C.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix3B
        '
        Me.Matrix3B.Autovalidate = True
        Me.Matrix3B.BackColor = System.Drawing.Color.Black
        Me.Matrix3B.BaseType = System.TypeCode.[Double]
        Me.Matrix3B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix3B.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix3B.DefaultValue = 0
        Me.Matrix3B.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix3B.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix3B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Matrix3B.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix3B.isError = False
        Me.Matrix3B.Location = New System.Drawing.Point(104, 86)
        Me.Matrix3B.Name = "Matrix3B"
        Me.Matrix3B.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix3B.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix3B.RegExCheck = ""
        Me.Matrix3B.Size = New System.Drawing.Size(70, 20)
        Me.Matrix3B.TabIndex = 259
        Me.Matrix3B.Text = "0.0"
        Me.Matrix3B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix3B.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix3A
        '
        Me.Matrix3A.Autovalidate = True
        Me.Matrix3A.BackColor = System.Drawing.Color.Black
        Me.Matrix3A.BaseType = System.TypeCode.[Double]
        Me.Matrix3A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix3A.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix3A.DefaultValue = 0
        Me.Matrix3A.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix3A.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix3A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Matrix3A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix3A.isError = False
        Me.Matrix3A.Location = New System.Drawing.Point(24, 86)
        Me.Matrix3A.Name = "Matrix3A"
        Me.Matrix3A.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix3A.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix3A.RegExCheck = ""
        Me.Matrix3A.Size = New System.Drawing.Size(70, 20)
        Me.Matrix3A.TabIndex = 258
        Me.Matrix3A.Text = "0.0"
        Me.Matrix3A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix3A.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix2D
        '
        Me.Matrix2D.Autovalidate = True
        Me.Matrix2D.BackColor = System.Drawing.Color.Black
        Me.Matrix2D.BaseType = System.TypeCode.[Double]
        Me.Matrix2D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix2D.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix2D.DefaultValue = 0
        Me.Matrix2D.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix2D.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix2D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matrix2D.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix2D.isError = False
        Me.Matrix2D.Location = New System.Drawing.Point(264, 55)
        Me.Matrix2D.Name = "Matrix2D"
        Me.Matrix2D.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix2D.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix2D.RegExCheck = ""
        Me.Matrix2D.Size = New System.Drawing.Size(70, 20)
        Me.Matrix2D.TabIndex = 257
        Me.Matrix2D.Text = "0.0"
        Me.Matrix2D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix2D.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix2C
        '
        Me.Matrix2C.Autovalidate = True
        Me.Matrix2C.BackColor = System.Drawing.Color.Black
        Me.Matrix2C.BaseType = System.TypeCode.[Double]
        Me.Matrix2C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix2C.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix2C.DefaultValue = 0
        Me.Matrix2C.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix2C.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matrix2C.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix2C.isError = False
        Me.Matrix2C.Location = New System.Drawing.Point(184, 55)
        Me.Matrix2C.Name = "Matrix2C"
        Me.Matrix2C.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix2C.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix2C.RegExCheck = ""
        Me.Matrix2C.Size = New System.Drawing.Size(70, 20)
        Me.Matrix2C.TabIndex = 256
        Me.Matrix2C.Text = "0.0"
        Me.Matrix2C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix2C.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix2B
        '
        Me.Matrix2B.Autovalidate = True
        Me.Matrix2B.BackColor = System.Drawing.Color.Black
        Me.Matrix2B.BaseType = System.TypeCode.[Double]
        Me.Matrix2B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix2B.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix2B.DefaultValue = 0
        Me.Matrix2B.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix2B.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix2B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Matrix2B.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix2B.isError = False
        Me.Matrix2B.Location = New System.Drawing.Point(104, 55)
        Me.Matrix2B.Name = "Matrix2B"
        Me.Matrix2B.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix2B.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix2B.RegExCheck = ""
        Me.Matrix2B.Size = New System.Drawing.Size(70, 20)
        Me.Matrix2B.TabIndex = 255
        Me.Matrix2B.Text = "1.0"
        Me.Matrix2B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix2B.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix2A
        '
        Me.Matrix2A.Autovalidate = True
        Me.Matrix2A.BackColor = System.Drawing.Color.Black
        Me.Matrix2A.BaseType = System.TypeCode.[Double]
        Me.Matrix2A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix2A.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix2A.DefaultValue = 0
        Me.Matrix2A.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix2A.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Matrix2A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix2A.isError = False
        Me.Matrix2A.Location = New System.Drawing.Point(24, 55)
        Me.Matrix2A.Name = "Matrix2A"
        Me.Matrix2A.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix2A.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix2A.RegExCheck = ""
        Me.Matrix2A.Size = New System.Drawing.Size(70, 20)
        Me.Matrix2A.TabIndex = 254
        Me.Matrix2A.Text = "0.0"
        Me.Matrix2A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix2A.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix1d
        '
        Me.Matrix1d.Autovalidate = True
        Me.Matrix1d.BackColor = System.Drawing.Color.Black
        Me.Matrix1d.BaseType = System.TypeCode.[Double]
        Me.Matrix1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix1d.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix1d.DefaultValue = 0
        Me.Matrix1d.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix1d.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix1d.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matrix1d.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix1d.isError = False
        Me.Matrix1d.Location = New System.Drawing.Point(264, 27)
        Me.Matrix1d.Name = "Matrix1d"
        Me.Matrix1d.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix1d.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix1d.RegExCheck = ""
        Me.Matrix1d.Size = New System.Drawing.Size(70, 20)
        Me.Matrix1d.TabIndex = 253
        Me.Matrix1d.Text = "0.0"
        Me.Matrix1d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix1d.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix1c
        '
        Me.Matrix1c.Autovalidate = True
        Me.Matrix1c.BackColor = System.Drawing.Color.Black
        Me.Matrix1c.BaseType = System.TypeCode.[Double]
        Me.Matrix1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix1c.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix1c.DefaultValue = 0
        Me.Matrix1c.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix1c.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matrix1c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix1c.isError = False
        Me.Matrix1c.Location = New System.Drawing.Point(184, 27)
        Me.Matrix1c.Name = "Matrix1c"
        Me.Matrix1c.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix1c.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix1c.RegExCheck = ""
        Me.Matrix1c.Size = New System.Drawing.Size(70, 20)
        Me.Matrix1c.TabIndex = 252
        Me.Matrix1c.Text = "0.0"
        Me.Matrix1c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix1c.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix1b
        '
        Me.Matrix1b.Autovalidate = True
        Me.Matrix1b.BackColor = System.Drawing.Color.Black
        Me.Matrix1b.BaseType = System.TypeCode.[Double]
        Me.Matrix1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix1b.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix1b.DefaultValue = 0
        Me.Matrix1b.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix1b.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Matrix1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix1b.isError = False
        Me.Matrix1b.Location = New System.Drawing.Point(104, 27)
        Me.Matrix1b.Name = "Matrix1b"
        Me.Matrix1b.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix1b.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix1b.RegExCheck = ""
        Me.Matrix1b.Size = New System.Drawing.Size(70, 20)
        Me.Matrix1b.TabIndex = 251
        Me.Matrix1b.Text = "0.0"
        Me.Matrix1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix1b.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'Matrix1a
        '
        Me.Matrix1a.Autovalidate = True
        Me.Matrix1a.BackColor = System.Drawing.Color.Black
        Me.Matrix1a.BaseType = System.TypeCode.[Double]
        Me.Matrix1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Matrix1a.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.Matrix1a.DefaultValue = 0
        Me.Matrix1a.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.Matrix1a.ErrorForeColor = System.Drawing.Color.White
        Me.Matrix1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Matrix1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix1a.isError = False
        Me.Matrix1a.Location = New System.Drawing.Point(24, 27)
        Me.Matrix1a.Name = "Matrix1a"
        Me.Matrix1a.NormalBackColor = System.Drawing.Color.Black
        Me.Matrix1a.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Matrix1a.RegExCheck = ""
        Me.Matrix1a.Size = New System.Drawing.Size(70, 20)
        Me.Matrix1a.TabIndex = 250
        Me.Matrix1a.Text = "1.0"
        Me.Matrix1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Matrix1a.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'txtAdjRippleShift
        '
        Me.txtAdjRippleShift.Autovalidate = True
        Me.txtAdjRippleShift.BackColor = System.Drawing.Color.Black
        Me.txtAdjRippleShift.BaseType = System.TypeCode.[Double]
        Me.txtAdjRippleShift.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdjRippleShift.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.txtAdjRippleShift.DefaultValue = 0
        Me.txtAdjRippleShift.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.txtAdjRippleShift.ErrorForeColor = System.Drawing.Color.White
        Me.txtAdjRippleShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdjRippleShift.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAdjRippleShift.isError = False
        Me.txtAdjRippleShift.Location = New System.Drawing.Point(128, 90)
        Me.txtAdjRippleShift.Name = "txtAdjRippleShift"
        Me.txtAdjRippleShift.NormalBackColor = System.Drawing.Color.Black
        Me.txtAdjRippleShift.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAdjRippleShift.RegExCheck = ""
        Me.txtAdjRippleShift.Size = New System.Drawing.Size(100, 20)
        Me.txtAdjRippleShift.TabIndex = 252
        Me.txtAdjRippleShift.Text = "0.00"
        Me.txtAdjRippleShift.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAdjRippleShift.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.None
        '
        'txtAdjRippleAmplitude
        '
        Me.txtAdjRippleAmplitude.Autovalidate = True
        Me.txtAdjRippleAmplitude.BackColor = System.Drawing.Color.Black
        Me.txtAdjRippleAmplitude.BaseType = System.TypeCode.[Double]
        Me.txtAdjRippleAmplitude.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdjRippleAmplitude.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.txtAdjRippleAmplitude.DefaultValue = 0
        Me.txtAdjRippleAmplitude.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.txtAdjRippleAmplitude.ErrorForeColor = System.Drawing.Color.White
        Me.txtAdjRippleAmplitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdjRippleAmplitude.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAdjRippleAmplitude.isError = False
        Me.txtAdjRippleAmplitude.Location = New System.Drawing.Point(128, 55)
        Me.txtAdjRippleAmplitude.Name = "txtAdjRippleAmplitude"
        Me.txtAdjRippleAmplitude.NormalBackColor = System.Drawing.Color.Black
        Me.txtAdjRippleAmplitude.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAdjRippleAmplitude.RegExCheck = ""
        Me.txtAdjRippleAmplitude.Size = New System.Drawing.Size(100, 20)
        Me.txtAdjRippleAmplitude.TabIndex = 251
        Me.txtAdjRippleAmplitude.Text = "100.00"
        Me.txtAdjRippleAmplitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAdjRippleAmplitude.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.NoZero
        '
        'txtAdjRippleWaveLength
        '
        Me.txtAdjRippleWaveLength.Autovalidate = True
        Me.txtAdjRippleWaveLength.BackColor = System.Drawing.Color.Black
        Me.txtAdjRippleWaveLength.BaseType = System.TypeCode.[Double]
        Me.txtAdjRippleWaveLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdjRippleWaveLength.datatype = MyControls.Globals.DataTypes.SignedLong
        Me.txtAdjRippleWaveLength.DefaultValue = 0
        Me.txtAdjRippleWaveLength.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.txtAdjRippleWaveLength.ErrorForeColor = System.Drawing.Color.White
        Me.txtAdjRippleWaveLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtAdjRippleWaveLength.ForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAdjRippleWaveLength.isError = False
        Me.txtAdjRippleWaveLength.Location = New System.Drawing.Point(128, 20)
        Me.txtAdjRippleWaveLength.Name = "txtAdjRippleWaveLength"
        Me.txtAdjRippleWaveLength.NormalBackColor = System.Drawing.Color.Black
        Me.txtAdjRippleWaveLength.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAdjRippleWaveLength.RegExCheck = ""
        Me.txtAdjRippleWaveLength.Size = New System.Drawing.Size(100, 20)
        Me.txtAdjRippleWaveLength.TabIndex = 250
        Me.txtAdjRippleWaveLength.Text = "200.00"
        Me.txtAdjRippleWaveLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAdjRippleWaveLength.ValueExtendedCheck = MyControls.Globals.ExtendedCheck.NoZero
        '
        'cscale
        '
        Me.cscale.Auto = False
        Me.cscale.AutoSize = True
        Me.cscale.AutovalidateValues = True
        Me.cscale.BackColor = System.Drawing.Color.Transparent
        Me.cscale.DataType = MyControls.Globals.DataTypes.UnsignedLong
        Me.cscale.DefaultValue = 1
        Me.cscale.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.cscale.ErrorForeColor = System.Drawing.Color.White
        Me.cscale.ExtendedCheck = MyControls.Globals.ExtendedCheck.NoZero
        Me.cscale.LabelFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cscale.LabelFontColor = System.Drawing.Color.Black
        Me.cscale.LabelValue1 = "X:"
        Me.cscale.LabelValue2 = "Y:"
        Me.cscale.LabelValue3 = "Z:"
        Me.cscale.Location = New System.Drawing.Point(41, 55)
        Me.cscale.Name = "cscale"
        Me.cscale.PanelBackColor = System.Drawing.Color.Transparent
        Me.cscale.PanelForeColor = System.Drawing.Color.Empty
        Me.cscale.Prop = False
        Me.cscale.Scale = 1.0R
        Me.cscale.ShowAuto = False
        Me.cscale.ShowProp = True
        Me.cscale.Size = New System.Drawing.Size(380, 29)
        Me.cscale.TabIndex = 247
        Me.cscale.TextBackColor = System.Drawing.Color.Black
        Me.cscale.TextForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cscale.X = 1.0R
        Me.cscale.Y = 1.0R
        Me.cscale.Z = 1.0R
        '
        'cshift
        '
        Me.cshift.Auto = False
        Me.cshift.AutoSize = True
        Me.cshift.AutovalidateValues = True
        Me.cshift.BackColor = System.Drawing.Color.Transparent
        Me.cshift.DataType = MyControls.Globals.DataTypes.SignedLong
        Me.cshift.DefaultValue = 0
        Me.cshift.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.cshift.ErrorForeColor = System.Drawing.Color.White
        Me.cshift.ExtendedCheck = MyControls.Globals.ExtendedCheck.NoZero
        Me.cshift.LabelFont = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cshift.LabelFontColor = System.Drawing.Color.Black
        Me.cshift.LabelValue1 = "X:"
        Me.cshift.LabelValue2 = "Y:"
        Me.cshift.LabelValue3 = "Z:"
        Me.cshift.Location = New System.Drawing.Point(41, 24)
        Me.cshift.Name = "cshift"
        Me.cshift.PanelBackColor = System.Drawing.Color.Transparent
        Me.cshift.PanelForeColor = System.Drawing.Color.Empty
        Me.cshift.Prop = False
        Me.cshift.Scale = 0.0R
        Me.cshift.ShowAuto = False
        Me.cshift.ShowProp = False
        Me.cshift.Size = New System.Drawing.Size(378, 29)
        Me.cshift.TabIndex = 246
        Me.cshift.TextBackColor = System.Drawing.Color.Black
        Me.cshift.TextForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cshift.X = 1.0R
        Me.cshift.Y = 1.0R
        Me.cshift.Z = 1.0R
        '
        'MeshAdjustmentPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.pObjAdj)
        Me.Name = "MeshAdjustmentPanel"
        Me.Size = New System.Drawing.Size(1086, 280)
        CType(Me.imgInterfaceObjectInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgInterfaceMatrixBuilder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgInterfaceMessenger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgInterFaceCloner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgInterfaceRippler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgInterfaceMeshManipulator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pObjAdj.ResumeLayout(False)
        Me.pObjAdj.PerformLayout()
        CType(Me.imgAdjEffectTabMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAdjEffectTabArbRot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAdjEffectTabSRot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tinycheckon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tinycheckoff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pButtons2.ResumeLayout(False)
        CType(Me.imgAdjEffectTabRipple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAdjEffectTabClone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pButtons1.ResumeLayout(False)
        Me.pCenterFlip.ResumeLayout(False)
        Me.pAdjEffectClone.ResumeLayout(False)
        Me.pAdjEffectClone.PerformLayout()
        Me.pAdjEffectMatrix.ResumeLayout(False)
        Me.pAdjEffectMatrix.PerformLayout()
        Me.pAdjEffectRipple.ResumeLayout(False)
        Me.pAdjEffectRipple.PerformLayout()
        Me.pAdjEffectArbRotation.ResumeLayout(False)
        Me.pAdjEffectArbRotation.PerformLayout()
        Me.pAdjEffectScaleRotate.ResumeLayout(False)
        Me.pAdjEffectScaleRotate.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
