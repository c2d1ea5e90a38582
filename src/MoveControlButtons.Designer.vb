<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MoveControlButtons
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MoveControlButtons))
        Me.pViewCtrl = New System.Windows.Forms.Panel()
        Me.CtrlOffUp = New System.Windows.Forms.Button()
        Me.CtrlOffLeft = New System.Windows.Forms.Button()
        Me.CtrlOffRight = New System.Windows.Forms.Button()
        Me.CtrlOffDown = New System.Windows.Forms.Button()
        Me.CtrlOffZDown = New System.Windows.Forms.Button()
        Me.CtrlOffZUp = New System.Windows.Forms.Button()
        Me.CtrlDown = New System.Windows.Forms.Button()
        Me.CtrlZDown = New System.Windows.Forms.Button()
        Me.CtrlUp = New System.Windows.Forms.Button()
        Me.CtrlPlus = New System.Windows.Forms.Button()
        Me.CtrlLeft = New System.Windows.Forms.Button()
        Me.CtrlRight = New System.Windows.Forms.Button()
        Me.CtrlMinus = New System.Windows.Forms.Button()
        Me.CtrlZup = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pViewCtrl.SuspendLayout()
        Me.SuspendLayout()
        '
        'pViewCtrl
        '
        Me.pViewCtrl.BackColor = System.Drawing.Color.Black
        Me.pViewCtrl.Controls.Add(Me.CtrlOffUp)
        Me.pViewCtrl.Controls.Add(Me.CtrlOffLeft)
        Me.pViewCtrl.Controls.Add(Me.CtrlOffRight)
        Me.pViewCtrl.Controls.Add(Me.CtrlOffDown)
        Me.pViewCtrl.Controls.Add(Me.CtrlOffZDown)
        Me.pViewCtrl.Controls.Add(Me.CtrlOffZUp)
        Me.pViewCtrl.Controls.Add(Me.CtrlDown)
        Me.pViewCtrl.Controls.Add(Me.CtrlZDown)
        Me.pViewCtrl.Controls.Add(Me.CtrlUp)
        Me.pViewCtrl.Controls.Add(Me.CtrlPlus)
        Me.pViewCtrl.Controls.Add(Me.CtrlLeft)
        Me.pViewCtrl.Controls.Add(Me.CtrlRight)
        Me.pViewCtrl.Controls.Add(Me.CtrlMinus)
        Me.pViewCtrl.Controls.Add(Me.CtrlZup)
        Me.pViewCtrl.Location = New System.Drawing.Point(0, 0)
        Me.pViewCtrl.Name = "pViewCtrl"
        Me.pViewCtrl.Size = New System.Drawing.Size(125, 126)
        Me.pViewCtrl.TabIndex = 253
        '
        'CtrlOffUp
        '
        Me.CtrlOffUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlOffUp.BackgroundImage = CType(resources.GetObject("CtrlOffUp.BackgroundImage"), System.Drawing.Image)
        Me.CtrlOffUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CtrlOffUp.Location = New System.Drawing.Point(54, 39)
        Me.CtrlOffUp.Name = "CtrlOffUp"
        Me.CtrlOffUp.Size = New System.Drawing.Size(15, 15)
        Me.CtrlOffUp.TabIndex = 13
        Me.CtrlOffUp.Tag = "oup"
        Me.ToolTip1.SetToolTip(Me.CtrlOffUp, "Translate/Shift Up (+ Y)")
        Me.CtrlOffUp.UseVisualStyleBackColor = False
        '
        'CtrlOffLeft
        '
        Me.CtrlOffLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlOffLeft.BackgroundImage = CType(resources.GetObject("CtrlOffLeft.BackgroundImage"), System.Drawing.Image)
        Me.CtrlOffLeft.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CtrlOffLeft.Location = New System.Drawing.Point(39, 54)
        Me.CtrlOffLeft.Name = "CtrlOffLeft"
        Me.CtrlOffLeft.Size = New System.Drawing.Size(15, 15)
        Me.CtrlOffLeft.TabIndex = 12
        Me.CtrlOffLeft.Tag = "oleft"
        Me.ToolTip1.SetToolTip(Me.CtrlOffLeft, "Translate/Shift Left (- X)")
        Me.CtrlOffLeft.UseVisualStyleBackColor = False
        '
        'CtrlOffRight
        '
        Me.CtrlOffRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlOffRight.BackgroundImage = CType(resources.GetObject("CtrlOffRight.BackgroundImage"), System.Drawing.Image)
        Me.CtrlOffRight.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CtrlOffRight.Location = New System.Drawing.Point(69, 54)
        Me.CtrlOffRight.Name = "CtrlOffRight"
        Me.CtrlOffRight.Size = New System.Drawing.Size(15, 15)
        Me.CtrlOffRight.TabIndex = 11
        Me.CtrlOffRight.Tag = "oright"
        Me.ToolTip1.SetToolTip(Me.CtrlOffRight, "Translate/Shift Right (+ X)")
        Me.CtrlOffRight.UseVisualStyleBackColor = False
        '
        'CtrlOffDown
        '
        Me.CtrlOffDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlOffDown.BackgroundImage = CType(resources.GetObject("CtrlOffDown.BackgroundImage"), System.Drawing.Image)
        Me.CtrlOffDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CtrlOffDown.Location = New System.Drawing.Point(54, 69)
        Me.CtrlOffDown.Name = "CtrlOffDown"
        Me.CtrlOffDown.Size = New System.Drawing.Size(15, 15)
        Me.CtrlOffDown.TabIndex = 10
        Me.CtrlOffDown.Tag = "odown"
        Me.ToolTip1.SetToolTip(Me.CtrlOffDown, "Translate/Shift Down (- Y)")
        Me.CtrlOffDown.UseVisualStyleBackColor = False
        '
        'CtrlOffZDown
        '
        Me.CtrlOffZDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlOffZDown.BackgroundImage = CType(resources.GetObject("CtrlOffZDown.BackgroundImage"), System.Drawing.Image)
        Me.CtrlOffZDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CtrlOffZDown.Location = New System.Drawing.Point(69, 69)
        Me.CtrlOffZDown.Name = "CtrlOffZDown"
        Me.CtrlOffZDown.Size = New System.Drawing.Size(15, 15)
        Me.CtrlOffZDown.TabIndex = 9
        Me.CtrlOffZDown.Tag = "ozdown"
        Me.ToolTip1.SetToolTip(Me.CtrlOffZDown, "Translate/Shift -Z")
        Me.CtrlOffZDown.UseVisualStyleBackColor = False
        '
        'CtrlOffZUp
        '
        Me.CtrlOffZUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlOffZUp.BackgroundImage = CType(resources.GetObject("CtrlOffZUp.BackgroundImage"), System.Drawing.Image)
        Me.CtrlOffZUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CtrlOffZUp.Location = New System.Drawing.Point(39, 39)
        Me.CtrlOffZUp.Name = "CtrlOffZUp"
        Me.CtrlOffZUp.Size = New System.Drawing.Size(15, 15)
        Me.CtrlOffZUp.TabIndex = 8
        Me.CtrlOffZUp.Tag = "ozup"
        Me.ToolTip1.SetToolTip(Me.CtrlOffZUp, "Translate/Shift +Z")
        Me.CtrlOffZUp.UseVisualStyleBackColor = False
        '
        'CtrlDown
        '
        Me.CtrlDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CtrlDown.BackgroundImage = CType(resources.GetObject("CtrlDown.BackgroundImage"), System.Drawing.Image)
        Me.CtrlDown.Location = New System.Drawing.Point(47, 87)
        Me.CtrlDown.Name = "CtrlDown"
        Me.CtrlDown.Size = New System.Drawing.Size(30, 30)
        Me.CtrlDown.TabIndex = 7
        Me.CtrlDown.Tag = "adown"
        Me.ToolTip1.SetToolTip(Me.CtrlDown, "Rotate Down (- Y)")
        Me.CtrlDown.UseVisualStyleBackColor = False
        '
        'CtrlZDown
        '
        Me.CtrlZDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CtrlZDown.BackgroundImage = CType(resources.GetObject("CtrlZDown.BackgroundImage"), System.Drawing.Image)
        Me.CtrlZDown.Location = New System.Drawing.Point(84, 87)
        Me.CtrlZDown.Name = "CtrlZDown"
        Me.CtrlZDown.Size = New System.Drawing.Size(30, 30)
        Me.CtrlZDown.TabIndex = 6
        Me.CtrlZDown.Tag = "azdown"
        Me.ToolTip1.SetToolTip(Me.CtrlZDown, "Rotate -Z")
        Me.CtrlZDown.UseVisualStyleBackColor = False
        '
        'CtrlUp
        '
        Me.CtrlUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CtrlUp.BackgroundImage = CType(resources.GetObject("CtrlUp.BackgroundImage"), System.Drawing.Image)
        Me.CtrlUp.Location = New System.Drawing.Point(47, 6)
        Me.CtrlUp.Name = "CtrlUp"
        Me.CtrlUp.Size = New System.Drawing.Size(30, 30)
        Me.CtrlUp.TabIndex = 5
        Me.CtrlUp.Tag = "aup"
        Me.ToolTip1.SetToolTip(Me.CtrlUp, "Rotate Up (+ Y)")
        Me.CtrlUp.UseVisualStyleBackColor = False
        '
        'CtrlPlus
        '
        Me.CtrlPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlPlus.BackgroundImage = CType(resources.GetObject("CtrlPlus.BackgroundImage"), System.Drawing.Image)
        Me.CtrlPlus.Location = New System.Drawing.Point(84, 6)
        Me.CtrlPlus.Name = "CtrlPlus"
        Me.CtrlPlus.Size = New System.Drawing.Size(30, 30)
        Me.CtrlPlus.TabIndex = 4
        Me.CtrlPlus.Tag = "plus"
        Me.ToolTip1.SetToolTip(Me.CtrlPlus, "Zoom In (Scale +)")
        Me.CtrlPlus.UseVisualStyleBackColor = False
        '
        'CtrlLeft
        '
        Me.CtrlLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CtrlLeft.BackgroundImage = CType(resources.GetObject("CtrlLeft.BackgroundImage"), System.Drawing.Image)
        Me.CtrlLeft.Location = New System.Drawing.Point(4, 44)
        Me.CtrlLeft.Name = "CtrlLeft"
        Me.CtrlLeft.Size = New System.Drawing.Size(30, 30)
        Me.CtrlLeft.TabIndex = 3
        Me.CtrlLeft.Tag = "aleft"
        Me.ToolTip1.SetToolTip(Me.CtrlLeft, "Rotate Left (- X)")
        Me.CtrlLeft.UseVisualStyleBackColor = False
        '
        'CtrlRight
        '
        Me.CtrlRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CtrlRight.BackgroundImage = CType(resources.GetObject("CtrlRight.BackgroundImage"), System.Drawing.Image)
        Me.CtrlRight.Location = New System.Drawing.Point(90, 44)
        Me.CtrlRight.Name = "CtrlRight"
        Me.CtrlRight.Size = New System.Drawing.Size(30, 30)
        Me.CtrlRight.TabIndex = 2
        Me.CtrlRight.Tag = "aright"
        Me.ToolTip1.SetToolTip(Me.CtrlRight, "Rotate Right (+ X)")
        Me.CtrlRight.UseVisualStyleBackColor = False
        '
        'CtrlMinus
        '
        Me.CtrlMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlMinus.BackgroundImage = CType(resources.GetObject("CtrlMinus.BackgroundImage"), System.Drawing.Image)
        Me.CtrlMinus.Location = New System.Drawing.Point(10, 87)
        Me.CtrlMinus.Name = "CtrlMinus"
        Me.CtrlMinus.Size = New System.Drawing.Size(30, 30)
        Me.CtrlMinus.TabIndex = 1
        Me.CtrlMinus.Tag = "minus"
        Me.ToolTip1.SetToolTip(Me.CtrlMinus, "Zoom Out (Scale -)")
        Me.CtrlMinus.UseVisualStyleBackColor = False
        '
        'CtrlZup
        '
        Me.CtrlZup.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CtrlZup.BackgroundImage = CType(resources.GetObject("CtrlZup.BackgroundImage"), System.Drawing.Image)
        Me.CtrlZup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CtrlZup.Location = New System.Drawing.Point(10, 6)
        Me.CtrlZup.Name = "CtrlZup"
        Me.CtrlZup.Size = New System.Drawing.Size(30, 30)
        Me.CtrlZup.TabIndex = 0
        Me.CtrlZup.Tag = "azup"
        Me.ToolTip1.SetToolTip(Me.CtrlZup, "Rotate +Z")
        Me.CtrlZup.UseVisualStyleBackColor = False
        '
        'MoveControlButtons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pViewCtrl)
        Me.Name = "MoveControlButtons"
        Me.Size = New System.Drawing.Size(125, 126)
        Me.pViewCtrl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pViewCtrl As System.Windows.Forms.Panel
    Friend WithEvents CtrlZup As System.Windows.Forms.Button
    Friend WithEvents CtrlOffUp As System.Windows.Forms.Button
    Friend WithEvents CtrlOffLeft As System.Windows.Forms.Button
    Friend WithEvents CtrlOffRight As System.Windows.Forms.Button
    Friend WithEvents CtrlOffDown As System.Windows.Forms.Button
    Friend WithEvents CtrlOffZDown As System.Windows.Forms.Button
    Friend WithEvents CtrlOffZUp As System.Windows.Forms.Button
    Friend WithEvents CtrlDown As System.Windows.Forms.Button
    Friend WithEvents CtrlZDown As System.Windows.Forms.Button
    Friend WithEvents CtrlUp As System.Windows.Forms.Button
    Friend WithEvents CtrlPlus As System.Windows.Forms.Button
    Friend WithEvents CtrlLeft As System.Windows.Forms.Button
    Friend WithEvents CtrlRight As System.Windows.Forms.Button
    Friend WithEvents CtrlMinus As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
