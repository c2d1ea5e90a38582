Option Compare Text
Option Explicit On
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
<Serializable()> _
<System.Drawing.ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\schemasel.bmp")> _
Public Class ColorSchema
#Region "   Declarations    "
	Private WithEvents m_ToolTip As ToolTip
	Private eventshandlers As New System.Collections.ArrayList
#End Region

#Region "   Construction - Disposal & Errors    "
	Public Sub New()
		' This call is required by the Windows Form Designer.
		InitializeComponent()
		' Add any initialization after the InitializeComponent() call.
	End Sub

#End Region

#Region "   Properties  "

	<Category("Appearance")> _
	Public Shadows Property BackColor() As System.Drawing.Color
		Get
			Return Me.prpSchema.BackColor
		End Get
		Set(ByVal Value As System.Drawing.Color)
			Me.prpSchema.BackColor = Value
			MyBase.BackColor = Value
		End Set
	End Property

#End Region

#Region "   Delegates   "

	Public Delegate Sub CheckChange(ByVal myself As Object, ByVal SelectedSchema As Integer)

#End Region

#Region "   Event Decleration   "

	Public Custom Event CheckedChanged As CheckChange
		AddHandler(ByVal value As CheckChange)
			' Adding the same handler twice makes it run twice; Remove takes off one copy.
			eventshandlers.Add(value)
		End AddHandler

		RemoveHandler(ByVal value As CheckChange)
			eventshandlers.Remove(value)
		End RemoveHandler

		RaiseEvent(ByVal myself As Object, ByVal SelectedSchema As Integer)
			For Each handler As CheckChange In eventshandlers.ToArray()
				' Always passes this control as sender, whatever is given for myself.
				handler.Invoke(Me, SelectedSchema)
			Next
		End RaiseEvent
	End Event

#End Region

#Region "   Methods "

	Private Sub ColorSchema_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		AddHandler Me.Schema1.CheckedChanged, AddressOf Schema_CheckedChanged
		AddHandler Me.Schema2.CheckedChanged, AddressOf Schema_CheckedChanged
		AddHandler Me.Schema3.CheckedChanged, AddressOf Schema_CheckedChanged
		AddHandler Me.Schema4.CheckedChanged, AddressOf Schema_CheckedChanged

		' The ToolTip goes into the component list, which the control disposes with itself.
		components = New System.ComponentModel.Container()
		Me.m_ToolTip = New ToolTip(components)
		Me.m_ToolTip.OwnerDraw = True
		Me.m_ToolTip.AutomaticDelay = 1000
		Me.m_ToolTip.AutoPopDelay = 2000
		Me.m_ToolTip.BackColor = Color.FromName("Info")
		Me.m_ToolTip.ForeColor = Color.FromName("InfoText")
		Me.m_ToolTip.InitialDelay = 1500
		Me.m_ToolTip.IsBalloon = True                 ' -- make it fancy
		Me.m_ToolTip.ReshowDelay = 200
		Me.m_ToolTip.ShowAlways = False                ' -- seems not required for mouse events
		Me.m_ToolTip.StripAmpersands = True
		Me.m_ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info  ' -- seems it has to be set else the baloon tips don't fire
		Me.m_ToolTip.UseAnimation = True
		Me.m_ToolTip.UseFading = True

		Me.ToolTipAndEvents(Me.Schema1, "Color Schema 1")
		Me.ToolTipAndEvents(Me.Schema2, "Color Schema 2")
		Me.ToolTipAndEvents(Me.Schema3, "Color Schema 3")
		Me.ToolTipAndEvents(Me.Schema4, "Color Schema 4")

	End Sub

	<Category("Default")> Public Property Schema() As Integer
		Get
			' The designer starts Tag as the string "1", matching the checked Schema1; the change handler
			' later stores an Integer, and CInt reads both.
			Return CInt(Me.prpSchema.Tag)
		End Get
		Set(ByVal Value As Integer)
			' Checking the button lets the change handler store the schema, recolour the buttons
			' and raise CheckedChanged. Values outside 1 to 4 are ignored.
			Select Case Value
				Case 1
					Me.Schema1.Checked = True
				Case 2
					Me.Schema2.Checked = True
				Case 3
					Me.Schema3.Checked = True
				Case 4
					Me.Schema4.Checked = True
			End Select
		End Set
	End Property

	Private Sub Schema_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Schema1.CheckedChanged, Schema2.CheckedChanged, Schema3.CheckedChanged, Schema4.CheckedChanged
		' Only acts for the button being checked that already carries its number, and only when
		' that number differs from the stored schema, so the button losing the check, the
		' designer checking Schema1 before its Tag is set, and repeat calls do nothing.
		If sender.Checked AndAlso IsNumeric(sender.tag) AndAlso Not CInt(Me.prpSchema.Tag) = CInt(sender.tag) Then
			Me.prpSchema.Tag = CInt(sender.tag)
			Dim i As Integer = 0
			Dim curctrtype As System.Type
			For i = 0 To Me.prpSchema.Controls.Count - 1
				curctrtype = Me.prpSchema.Controls.Item(i).GetType
				' Matches the exact type name without regard to case, so controls derived from
				' RadioButton are not greyed.
				If LCase(curctrtype.ToString) = LCase("System.Windows.Forms.Radiobutton") Then
					Me.prpSchema.Controls.Item(i).ForeColor = Color.Gray
				End If
			Next
			sender.ForeColor = Color.White
			RaiseEvent CheckedChanged(Me, CInt(Me.prpSchema.Tag))
		End If
	End Sub

  
#Region "   ToolTips    "

	Private Sub ToolTipAndEvents(ByVal fctrl As Control, ByVal sStr As String)
		Me.m_ToolTip.SetToolTip(fctrl, sStr)
		AddHandler fctrl.MouseHover, AddressOf Me.tooltip_MouseHover
		AddHandler fctrl.MouseLeave, AddressOf Me.tooltip_MouseLeave
	End Sub

	Private Sub tooltip_MouseHover(ByVal sender As Object, ByVal e As EventArgs)
		' Leaves the Hand cursor in place; other controls show Help while hovered.
		If sender.Cursor <> Cursors.Hand Then sender.Cursor = Cursors.Help
	End Sub

	Private Sub tooltip_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
		If sender.cursor = Cursors.Help Then sender.Cursor = Cursors.Default
	End Sub

#End Region

#End Region

End Class
