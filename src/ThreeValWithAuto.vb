Option Compare Text
Imports System.ComponentModel
''' <summary>
''' Three validated number fields (X, Y, Z). With Prop on, one Scale value stands for all three
''' axes; with Auto on the scale is automatic and the fields are not used. isError is true while a
''' field in use is in error, and ErrorStatusChanged is raised each time that changes.
''' </summary>
Partial Public Class ThreeValWithAuto
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Handlers are kept in the order they were added. Duplicates are stored twice, and each
    ''' RemoveHandler takes out one matching entry.
    ''' </summary>
    Private eventshandlers As New ArrayList
    ''' <summary>
    ''' The last error state reported. FieldErrorChanged compares against it so the event is raised
    ''' only on a change.
    ''' </summary>
    Private m_Error As Boolean = False
    Public Delegate Sub ErrorValue(ByVal myself As Object, ByVal bError As Boolean)

    Public Custom Event ErrorStatusChanged As ErrorValue
        AddHandler(ByVal value As ErrorValue)
            eventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As ErrorValue)
            eventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal bError As Boolean)
            ' The loop runs over a copy, so handlers may add or remove handlers during the raise.
            ' The sender is always this control, not the myself argument.
            For Each handler As ErrorValue In eventshandlers.ToArray()
                handler.Invoke(Me, bError)
            Next
        End RaiseEvent
    End Event

    Private ReadOnly Property Fields() As TextInputbox()
        Get
            ' A new array on each call, in the order X, Y, Z, scale. The option setters below loop
            ' over it, so every option reaches the scale field as well, even while it is hidden.
            Return New TextInputbox() {txtValue1, txtValue2, txtValue3, txtScale}
        End Get
    End Property

    Private ReadOnly Property Labels() As Control()
        Get
            ' The check boxes are included, so label font and colour changes reach them too.
            Return New Control() {lblValue1, lblValue2, lblValue3, chkProp, chkAuto}
        End Get
    End Property

#Region "Values"
    <Category("Data")> Public Property X() As Double
        Get
            ' Val reads the leading number and ignores culture, so empty text gives 0 and "1.5x"
            ' gives 1.5.
            Return Val(txtValue1.Text)
        End Get
        Set(ByVal value As Double)
            ' Written with the invariant culture so Val can read it back. 1.5 becomes "1.5" even
            ' where the current culture would write "1,5", which Val would read as 1.
            txtValue1.Text = value.ToString(Globalization.CultureInfo.InvariantCulture)
        End Set
    End Property
    <Category("Data")> Public Property Y() As Double
        Get
            Return Val(txtValue2.Text)
        End Get
        Set(ByVal value As Double)
            txtValue2.Text = value.ToString(Globalization.CultureInfo.InvariantCulture)
        End Set
    End Property
    <Category("Data")> Public Property Z() As Double
        Get
            Return Val(txtValue3.Text)
        End Get
        Set(ByVal value As Double)
            txtValue3.Text = value.ToString(Globalization.CultureInfo.InvariantCulture)
        End Set
    End Property
    ''' <summary>The one value for all three axes while Prop is on.</summary>
    <Category("Data")> Public Shadows Property Scale() As Double
        Get
            Return Val(txtScale.Text)
        End Get
        Set(ByVal value As Double)
            txtScale.Text = value.ToString(Globalization.CultureInfo.InvariantCulture)
        End Set
    End Property
    <Category("Data")> Public Property Prop() As Boolean
        Get
            Return chkProp.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProp.Checked = value
        End Set
    End Property
    <Category("Data")> Public Property Auto() As Boolean
        Get
            Return chkAuto.Checked
        End Get
        Set(ByVal value As Boolean)
            ' Toggling Auto or Prop raises CheckedChanged on the box, which InputsChanged handles
            ' to switch fields and check errors again.
            chkAuto.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' There is no setter. m_Error changes only in FieldErrorChanged, which also raises
    ''' ErrorStatusChanged.
    ''' </summary>
    <Category("Behavior")> Public ReadOnly Property isError() As Boolean
        Get
            Return m_Error
        End Get
    End Property
#End Region

#Region "Options passed on to the fields"
    <Category("Appearance")> Public Property ShowProp() As Boolean
        Get
            Return chkProp.Visible
        End Get
        Set(ByVal value As Boolean)
            ' Hiding the box does not clear Prop. A hidden but checked box still selects the scale
            ' field for the error check.
            chkProp.Visible = value
        End Set
    End Property
    <Category("Appearance")> Public Property ShowAuto() As Boolean
        Get
            Return chkAuto.Visible
        End Get
        Set(ByVal value As Boolean)
            chkAuto.Visible = value
        End Set
    End Property
    <Category("Behavior")> Public Property AutovalidateValues() As Boolean
        Get
            ' The getters in this region read the first field only. They rely on the setters
            ' having given all four fields the same value.
            Return txtValue1.Autovalidate
        End Get
        Set(ByVal value As Boolean)
            For Each t As TextInputbox In Fields
                t.Autovalidate = value
            Next
        End Set
    End Property
    <Category("Format")> Public Property DataType() As Globals.DataTypes
        Get
            Return txtValue1.datatype
        End Get
        Set(ByVal value As Globals.DataTypes)
            For Each t As TextInputbox In Fields
                t.datatype = value
            Next
        End Set
    End Property
    <Category("Behavior")> Public Property DefaultValue() As Object
        Get
            Return txtValue1.DefaultValue
        End Get
        Set(ByVal value As Object)
            For Each t As TextInputbox In Fields
                t.DefaultValue = value
            Next
        End Set
    End Property
    <Category("Behavior")> Public Property ExtendedCheck() As Globals.ExtendedCheck
        Get
            Return txtValue1.ValueExtendedCheck
        End Get
        Set(ByVal value As Globals.ExtendedCheck)
            For Each t As TextInputbox In Fields
                t.ValueExtendedCheck = value
            Next
        End Set
    End Property
    <Category("Appearance")> Public Property ErrorBackColor() As Color
        Get
            Return txtValue1.ErrorBackColor
        End Get
        Set(ByVal value As Color)
            For Each t As TextInputbox In Fields
                t.ErrorBackColor = value
            Next
        End Set
    End Property
    <Category("Appearance")> Public Property ErrorForeColor() As Color
        Get
            Return txtValue1.ErrorForeColor
        End Get
        Set(ByVal value As Color)
            For Each t As TextInputbox In Fields
                t.ErrorForeColor = value
            Next
        End Set
    End Property
    <Category("Appearance")> Public Property TextBackColor() As Color
        Get
            Return txtValue1.NormalBackColor
        End Get
        Set(ByVal value As Color)
            For Each t As TextInputbox In Fields
                t.NormalBackColor = value
                ' The new normal colour is stored on every field but shown only on those not in
                ' error, so a field in error keeps its error colour.
                If Not t.isError Then t.BackColor = value
            Next
        End Set
    End Property
    <Category("Appearance")> Public Property TextForeColor() As Color
        Get
            Return txtValue1.NormalForeColor
        End Get
        Set(ByVal value As Color)
            For Each t As TextInputbox In Fields
                t.NormalForeColor = value
                If Not t.isError Then t.ForeColor = value
            Next
        End Set
    End Property
#End Region

#Region "Looks"
    <Category("Appearance")> Public Property LabelValue1() As String
        Get
            Return lblValue1.Text
        End Get
        Set(ByVal value As String)
            lblValue1.Text = value
        End Set
    End Property
    <Category("Appearance")> Public Property LabelValue2() As String
        Get
            Return lblValue2.Text
        End Get
        Set(ByVal value As String)
            lblValue2.Text = value
        End Set
    End Property
    <Category("Appearance")> Public Property LabelValue3() As String
        Get
            Return lblValue3.Text
        End Get
        Set(ByVal value As String)
            lblValue3.Text = value
        End Set
    End Property
    <Category("Appearance")> Public Property LabelFont() As Font
        Get
            Return lblValue1.Font
        End Get
        Set(ByVal value As Font)
            For Each c As Control In Labels
                c.Font = value
            Next
        End Set
    End Property
    <Category("Appearance")> Public Property LabelFontColor() As Color
        Get
            Return lblValue1.ForeColor
        End Get
        Set(ByVal value As Color)
            For Each c As Control In Labels
                c.ForeColor = value
            Next
        End Set
    End Property
    <Category("Appearance")> Public Property PanelBackColor() As Color
        Get
            Return pValues.BackColor
        End Get
        Set(ByVal value As Color)
            pValues.BackColor = value
        End Set
    End Property
    <Category("Appearance")> Public Property PanelForeColor() As Color
        Get
            Return pValues.ForeColor
        End Get
        Set(ByVal value As Color)
            pValues.ForeColor = value
        End Set
    End Property
#End Region

    ''' <summary>Shows the fields that are in use and takes their error state anew.</summary>
    Private Sub InputsChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkProp.CheckedChanged, chkAuto.CheckedChanged
        ' With Prop on, only the scale field is shown. lblValue1 is not in the list below, so it
        ' stays as it is in both modes.
        txtScale.Visible = chkProp.Checked
        For Each c As Control In New Control() {txtValue1, lblValue2, txtValue2, lblValue3, txtValue3}
            c.Visible = Not chkProp.Checked
        Next
        For Each t As TextInputbox In Fields
            ' Auto disables all four fields, and FieldErrorChanged then counts no error at all.
            t.Enabled = Not chkAuto.Checked
        Next
        ' The error state is worked out again because the mode decides which fields count. For
        ' example, with txtValue2 in error, turning Prop on with a valid scale gives no error, so
        ' ErrorStatusChanged is raised with False.
        FieldErrorChanged(sender, False)
    End Sub

    ''' <summary>
    ''' bError is not used. The state is rebuilt from the fields in use, so one field clearing its
    ''' error does not hide another field's error.
    ''' </summary>
    Private Sub FieldErrorChanged(ByVal sender As Object, ByVal bError As Boolean) Handles txtValue1.ErrorStatusChanged, txtValue2.ErrorStatusChanged, txtValue3.ErrorStatusChanged, txtScale.ErrorStatusChanged
        Dim nowError As Boolean = False
        ' While Auto is on, nowError stays False whatever the fields hold.
        If Not chkAuto.Checked Then
            If chkProp.Checked Then
                nowError = txtScale.isError
            Else
                nowError = txtValue1.isError Or txtValue2.isError Or txtValue3.isError
            End If
        End If
        ' The event is raised only on a change, so further errors while already in error raise
        ' nothing.
        If nowError <> m_Error Then
            m_Error = nowError
            RaiseEvent ErrorStatusChanged(Me, m_Error)
        End If
    End Sub
End Class
