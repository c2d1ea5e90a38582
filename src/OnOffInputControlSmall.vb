Option Compare Text
Imports System.ComponentModel
''' <summary>
''' A label beside an on/off switch. CheckedChanged is raised whenever Checked changes, by a click
''' or from code.
''' </summary>
Partial Public Class OnOffInputControlSmall
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Handlers are kept in this list in the order they were added. Adding the same delegate twice
    ''' stores it twice, and each RemoveHandler takes out one matching entry.
    ''' </summary>
    Private eventshandlers As New ArrayList
    Public Delegate Sub CheckChange(ByVal myself As Object, ByVal bChecked As Boolean)

    Public Custom Event CheckedChanged As CheckChange
        AddHandler(ByVal value As CheckChange)
            eventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As CheckChange)
            eventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal bChecked As Boolean)
            ' The loop runs over a copy, so a handler that adds or removes handlers during the
            ' raise cannot break it. A handler added then is first called on the next raise.
            For Each handler As CheckChange In eventshandlers.ToArray()
                ' The sender passed on is always this control, whatever was given as myself.
                handler.Invoke(Me, bChecked)
            Next
        End RaiseEvent
    End Event

    <Category("Appearance")> Public Property Label() As String
        Get
            Return lblLabel.Text
        End Get
        Set(ByVal value As String)
            lblLabel.Text = value
        End Set
    End Property
    <Category("Appearance")> Public Property LabelFont() As Font
        Get
            Return lblLabel.Font
        End Get
        Set(ByVal value As Font)
            lblLabel.Font = value
        End Set
    End Property
    <Category("Appearance")> Public Property LabelForeColor() As Color
        Get
            Return lblLabel.ForeColor
        End Get
        Set(ByVal value As Color)
            lblLabel.ForeColor = value
        End Set
    End Property
    <Category("Default")> Public Property Checked() As Boolean
        Get
            Return swOnOff.Checked
        End Get
        Set(ByVal value As Boolean)
            ' Setting Checked from code goes through the switch, so the switch's CheckedChanged
            ' handler below restyles it and raises this control's event, just as a click would.
            swOnOff.Checked = value
        End Set
    End Property
    ''' <summary>Whether the switch takes a tab stop.</summary>
    <Category("Behavior")> Public Property EnableTabstops() As Boolean
        Get
            Return swOnOff.TabStop
        End Get
        Set(ByVal value As Boolean)
            swOnOff.TabStop = value
            ' Both the switch and the control itself take the value, so turning it off removes
            ' both tab stops.
            Me.TabStop = value
        End Set
    End Property

    Private Sub swOnOff_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles swOnOff.CheckedChanged
        swOnOff.Text = If(swOnOff.Checked, "ON", "OFF")
        swOnOff.BackColor = If(swOnOff.Checked, Color.DarkGreen, Color.DimGray)
        RaiseEvent CheckedChanged(Me, swOnOff.Checked)
    End Sub
End Class
