Option Compare Text
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing
Imports System.Collections
Imports System.Collections.Generic
Imports VMS
Imports Voyager
Imports vWizards
Imports System.Drawing.Design
Imports System.ComponentModel.Design
<Serializable(), _
ToolboxBitmapAttribute("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\schemasel.bmp")> _
Public Class ColorSchemaSmall
    Inherits System.Windows.Forms.UserControl
    Private WithEvents m_ToolTip As ToolTip = New ToolTip()

    Private m_Num As Integer = 1
    Private m_List As List(Of Windows.Forms.RadioButton) = New List(Of Windows.Forms.RadioButton)
    Private eventshandlers As New ArrayList()


    <Category("Appearance")> Overloads Property BackColor() As System.Drawing.Color
        Get
            Return Me.prpSchema.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.prpSchema.BackColor = value
            MyBase.BackColor = value
        End Set
    End Property

    <DefaultValue(1), TypeConverterAttribute(GetType(Int32)), Category("Behavior"), Description("Number of Color Schemas available (min = 1, max = 8"), Browsable(True), EditorBrowsable(EditorBrowsableState.Always)> _
    Public Property NumberOfSchemas() As Integer
        Get
            Return m_Num
        End Get
        Set(ByVal value As Integer)
            ' Values outside 1 to 8, or equal to the current count, are ignored without error.
            If m_Num <> value And value > 0 And value < 9 Then
                m_Num = value
                ' The strip ends where the last shown button ends, as the buttons scale with the
                ' font.
                prpSchema.Width = prpSchema.Controls("Schema" & m_Num).Right
                Me.Width = prpSchema.Controls("Schema" & m_Num).Right
                Me.Width = prpSchema.Controls("Schema" & m_Num).Right
                ' A chosen schema that is no longer shown falls back to schema 1.
                If prpSchema.Tag > value Then
                    Schema1.Checked = True
                End If
            End If
        End Set
    End Property

    Public Delegate Sub CheckChange(ByVal myself As Object, ByVal SelectedSchema As Integer)
    Public Custom Event CheckedChanged As CheckChange
        AddHandler(ByVal value As CheckChange)
            ' Handlers are kept in an ArrayList, so subscribing twice runs the handler twice, and
            ' Remove drops only the first match.
            eventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As CheckChange)
            eventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal SelectedSchema As Integer)
            Dim evh As CheckChange
            For Each evh In eventshandlers.ToArray()
                ' Handlers always receive this control, not the myself argument, and run in
                ' subscription order. An exception in one stops the rest.
                evh(Me, SelectedSchema)
            Next
        End RaiseEvent
    End Event

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ColorSchemaSmall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        prpSchema.Width = prpSchema.Controls("Schema" & m_Num).Right
        Me.Width = prpSchema.Controls("Schema" & m_Num).Right
        Me.Width = prpSchema.Controls("Schema" & m_Num).Right


        'tooltips and visual format
        m_List = New List(Of Windows.Forms.RadioButton)
        m_ToolTip.Dispose()
        ' The ToolTip goes into the component list, which the control disposes with itself.
        components = New System.ComponentModel.Container()
        m_ToolTip = New ToolTip(components)
        m_List.Add(Schema1)
        m_List.Add(Schema2)
        m_List.Add(Schema3)
        m_List.Add(Schema4)
        m_List.Add(Schema5)
        m_List.Add(Schema6)
        m_List.Add(Schema7)
        m_List.Add(Schema8)

        Dim i As Integer
        For i = 0 To m_List.Count - 1
            AddHandler m_List(i).CheckedChanged, AddressOf Schema_CheckedChanged
            ' Tooltip numbers are 1-based to match each button's Tag.
            Me.ToolTipAndEvents(m_List(i), "Color Schema " & (i + 1).ToString)
        Next

        m_ToolTip.OwnerDraw = True
        m_ToolTip.AutomaticDelay = 1000
        m_ToolTip.AutoPopDelay = 2000
        m_ToolTip.BackColor = System.Drawing.Color.FromName("Info")
        m_ToolTip.ForeColor = System.Drawing.Color.FromName("InfoText")
        m_ToolTip.InitialDelay = 1500
        m_ToolTip.IsBalloon = True
        m_ToolTip.ReshowDelay = 200
        m_ToolTip.ShowAlways = False
        m_ToolTip.StripAmpersands = True
        m_ToolTip.ToolTipIcon = ToolTipIcon.Info
        m_ToolTip.UseAnimation = True
        m_ToolTip.UseFading = True
    End Sub

    <Category("Default")> Public Property Schema() As Integer
        Get
            ' The designer stores Tag as the string "1", so CInt is needed to read it as a number.
            Return CInt(prpSchema.Tag)
        End Get
        Set(ByVal value As Integer)
            'if new value is different from the old and value > 0 and <=8 (0 reserved for custom schema)
            If prpSchema.Tag <> value And value > 0 And value < 9 Then
                Try
                    ' Checking the button lets Schema_CheckedChanged store the schema, recolour
                    ' the buttons and raise CheckedChanged, also before Load.
                    CType(prpSchema.Controls("Schema" & value), RadioButton).Checked = True
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property

    Private Sub Schema_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Schema4.CheckedChanged, Schema3.CheckedChanged, Schema2.CheckedChanged, Schema1.CheckedChanged, Schema8.CheckedChanged, Schema7.CheckedChanged, Schema6.CheckedChanged, Schema5.CheckedChanged
        ' CurVal stays 0 for any sender whose Tag is not a number from 1 to 8, and the Tag
        ' comparison below makes repeated calls for an already selected button do nothing.
        Dim CurVal As Integer = 0
        Try
            If IsNumeric(sender.tag) And sender.tag > 0 And sender.tag < 9 Then
                CurVal = sender.tag
            End If
        Catch ex As Exception
        End Try

        'execute the rest of code only if sender was either Schema1 or ..., but not other control that happens to be on the same form, or, actually on same TabPage
        If CurVal <> 0 And sender.Checked Then
            'is this event for a new selection ?
            If CInt(prpSchema.Tag) <> CurVal Then
                'yes - update current schema and associated property value
                prpSchema.Tag = CurVal
                Dim I As Integer
                For I = 0 To prpSchema.Controls.Count - 1
                    prpSchema.Controls(I).ForeColor = Color.Gray
                Next
                sender.ForeColor = Color.White

                'set property pages schema dropdown
                RaiseEvent CheckedChanged(Me, CurVal)
            End If

        End If
    End Sub

    Private Sub ToolTipAndEvents(ByVal fctrl As Control, ByVal sStr As String)
        m_ToolTip.SetToolTip(fctrl, sStr)
        AddHandler fctrl.MouseHover, AddressOf Me.tooltip_MouseHover
        AddHandler fctrl.MouseLeave, AddressOf Me.tooltip_MouseLeave
    End Sub

    Private Sub tooltip_MouseHover(ByVal sender As Object, ByVal e As EventArgs)
        ' The schema buttons use the Hand cursor, so only controls without it switch to Help.
        If sender.Cursor <> Cursors.Hand Then sender.Cursor = Cursors.Help
    End Sub

    Private Sub tooltip_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        ' Only a Help cursor set on hover is reset, so other cursors are left as they were.
        If sender.cursor = Cursors.Help Then sender.Cursor = Cursors.Default
    End Sub
End Class
