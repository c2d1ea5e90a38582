<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OnOffInputControlSmall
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
        Me.lblLabel = New System.Windows.Forms.Label
        Me.swOnOff = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'lblLabel
        '
        Me.lblLabel.BackColor = System.Drawing.Color.Transparent
        Me.lblLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'swOnOff
        '
        Me.swOnOff.Appearance = System.Windows.Forms.Appearance.Button
        Me.swOnOff.BackColor = System.Drawing.Color.DimGray
        Me.swOnOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.swOnOff.Dock = System.Windows.Forms.DockStyle.Right
        Me.swOnOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.swOnOff.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.swOnOff.ForeColor = System.Drawing.Color.White
        Me.swOnOff.Name = "swOnOff"
        Me.swOnOff.Size = New System.Drawing.Size(36, 20)
        Me.swOnOff.Text = "OFF"
        Me.swOnOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OnOffInputControlSmall
        '
        Me.Controls.Add(Me.lblLabel)
        Me.Controls.Add(Me.swOnOff)
        Me.Name = "OnOffInputControlSmall"
        Me.Size = New System.Drawing.Size(79, 24)
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents lblLabel As System.Windows.Forms.Label
    Friend WithEvents swOnOff As System.Windows.Forms.CheckBox

End Class
