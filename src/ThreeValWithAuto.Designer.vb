<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThreeValWithAuto
    Inherits System.Windows.Forms.UserControl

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pValues = New System.Windows.Forms.Panel
        Me.lblValue1 = New System.Windows.Forms.Label
        Me.txtValue1 = New MyControls.TextInputbox
        Me.lblValue2 = New System.Windows.Forms.Label
        Me.txtValue2 = New MyControls.TextInputbox
        Me.lblValue3 = New System.Windows.Forms.Label
        Me.txtValue3 = New MyControls.TextInputbox
        Me.txtScale = New MyControls.TextInputbox
        Me.chkProp = New System.Windows.Forms.CheckBox
        Me.chkAuto = New System.Windows.Forms.CheckBox
        Me.pValues.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblValue1
        '
        Me.lblValue1.BackColor = System.Drawing.Color.Transparent
        Me.lblValue1.Location = New System.Drawing.Point(0, 5)
        Me.lblValue1.Name = "lblValue1"
        Me.lblValue1.Size = New System.Drawing.Size(22, 18)
        Me.lblValue1.Text = "X:"
        '
        'txtValue1
        '
        Me.txtValue1.Location = New System.Drawing.Point(22, 3)
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.Size = New System.Drawing.Size(70, 21)
        Me.txtValue1.Text = "0"
        Me.txtValue1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblValue2
        '
        Me.lblValue2.BackColor = System.Drawing.Color.Transparent
        Me.lblValue2.Location = New System.Drawing.Point(95, 5)
        Me.lblValue2.Name = "lblValue2"
        Me.lblValue2.Size = New System.Drawing.Size(22, 18)
        Me.lblValue2.Text = "Y:"
        '
        'txtValue2
        '
        Me.txtValue2.Location = New System.Drawing.Point(117, 3)
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.Size = New System.Drawing.Size(70, 21)
        Me.txtValue2.Text = "0"
        Me.txtValue2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblValue3
        '
        Me.lblValue3.BackColor = System.Drawing.Color.Transparent
        Me.lblValue3.Location = New System.Drawing.Point(190, 5)
        Me.lblValue3.Name = "lblValue3"
        Me.lblValue3.Size = New System.Drawing.Size(22, 18)
        Me.lblValue3.Text = "Z:"
        '
        'txtValue3
        '
        Me.txtValue3.Location = New System.Drawing.Point(212, 3)
        Me.txtValue3.Name = "txtValue3"
        Me.txtValue3.Size = New System.Drawing.Size(70, 21)
        Me.txtValue3.Text = "0"
        Me.txtValue3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScale
        '
        Me.txtScale.Location = New System.Drawing.Point(22, 3)
        Me.txtScale.Name = "txtScale"
        Me.txtScale.Size = New System.Drawing.Size(70, 21)
        Me.txtScale.Text = "0"
        Me.txtScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtScale.Visible = False
        '
        'chkProp
        '
        Me.chkProp.BackColor = System.Drawing.Color.Transparent
        Me.chkProp.Location = New System.Drawing.Point(290, 4)
        Me.chkProp.Name = "chkProp"
        Me.chkProp.Size = New System.Drawing.Size(62, 20)
        Me.chkProp.Text = "Prop"
        '
        'chkAuto
        '
        Me.chkAuto.BackColor = System.Drawing.Color.Transparent
        Me.chkAuto.Location = New System.Drawing.Point(352, 4)
        Me.chkAuto.Name = "chkAuto"
        Me.chkAuto.Size = New System.Drawing.Size(62, 20)
        Me.chkAuto.Text = "Auto"
        '
        'pValues
        '
        Me.pValues.Controls.Add(Me.lblValue1)
        Me.pValues.Controls.Add(Me.txtValue1)
        Me.pValues.Controls.Add(Me.lblValue2)
        Me.pValues.Controls.Add(Me.txtValue2)
        Me.pValues.Controls.Add(Me.lblValue3)
        Me.pValues.Controls.Add(Me.txtValue3)
        Me.pValues.Controls.Add(Me.txtScale)
        Me.pValues.Controls.Add(Me.chkProp)
        Me.pValues.Controls.Add(Me.chkAuto)
        Me.pValues.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pValues.Name = "pValues"
        '
        'ThreeValWithAuto
        '
        Me.Controls.Add(Me.pValues)
        Me.Name = "ThreeValWithAuto"
        Me.Size = New System.Drawing.Size(423, 29)
        Me.pValues.ResumeLayout(False)
        Me.pValues.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents pValues As System.Windows.Forms.Panel
    Friend WithEvents lblValue1 As System.Windows.Forms.Label
    Friend WithEvents txtValue1 As MyControls.TextInputbox
    Friend WithEvents lblValue2 As System.Windows.Forms.Label
    Friend WithEvents txtValue2 As MyControls.TextInputbox
    Friend WithEvents lblValue3 As System.Windows.Forms.Label
    Friend WithEvents txtValue3 As MyControls.TextInputbox
    Friend WithEvents txtScale As MyControls.TextInputbox
    Friend WithEvents chkProp As System.Windows.Forms.CheckBox
    Friend WithEvents chkAuto As System.Windows.Forms.CheckBox

End Class
