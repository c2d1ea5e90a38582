<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextInputbox
    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing"></param>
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

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        ' 
        ' TextInputbox
        ' 
        Me.ErrorBackColor = System.Drawing.Color.IndianRed
        Me.ValueExtendedCheck = Globals.ExtendedCheck.None
        Me.ErrorForeColor = System.Drawing.Color.White
        Me.NormalBackColor = Me.BackColor
        Me.NormalForeColor = Me.ForeColor
        Me.DefaultValue = New Double()
        Me.RegExCheck = ""
        Me.isError = False
        Me.Autovalidate = False
        Me.AutoSize = False
        Me.Text = CStr(Me.DefaultValue)

    End Sub

End Class
