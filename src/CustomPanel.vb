' A Panel subclass that turns on double buffering, keeps a string SettKey and a string-typed Tag,
' and raises TagChanged when SettKey receives a different value. TagChanged keeps its handlers in
' a list field. Option Compare Text makes both setters compare strings without regard to case.
Option Compare Text
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Drawing

<Serializable()>
<ToolboxBitmap(GetType(Panel))>
Public Class CustomPanel
    Inherits Panel
    <EditorBrowsable(EditorBrowsableState.Never)>
    Private debugClassName As String = "CustomPanel"
    <EditorBrowsable(EditorBrowsableState.Never)>
    Private debugName As String = ""
    <EditorBrowsable(EditorBrowsableState.Never)>
    Private debugType As String = ""

#Region " Event """
    Public Delegate Sub TagChange(ByVal myself As Object, ByVal Tag As String)

    ''' <summary>
    ''' Raising walks a ToArray snapshot, so a handler may add or remove handlers without breaking
    ''' the loop. A handler added twice runs twice, and Remove drops one copy. The sender passed is
    ''' Me, whatever myself holds.
    ''' </summary>
    Public Custom Event TagChanged As TagChange
        AddHandler(ByVal value As TagChange)
            eventshandlers.Add(value)
        End AddHandler
        RemoveHandler(ByVal value As TagChange)
            eventshandlers.Remove(value)
        End RemoveHandler
        RaiseEvent(ByVal myself As Object, ByVal Tag As String)
            For Each handler As TagChange In eventshandlers.ToArray()
                handler.Invoke(Me, Tag)
            Next
        End RaiseEvent
    End Event
#End Region

#Region " Properties "
    Dim m_SettKey As String = ""
    Public Property SettKey() As String
        Get
            Return m_SettKey
        End Get
        Set(ByVal value As String)
            ' The event fires before m_SettKey is stored, so handlers that read SettKey still see
            ' the old value and must use the Tag argument. Under text comparison, changing "abc"
            ' to "ABC" counts as equal, so there is no event and no change.
            If m_SettKey <> value Then
                RaiseEvent TagChanged(Me, value)
                m_SettKey = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gives callers holding a CustomPanel a String Tag. Setting it never raises TagChanged.
    ''' </summary>
    Overloads Property Tag() As String
        Get
            Return CStr(MyBase.Tag)
        End Get
        Set(ByVal value As String)
            If MyBase.Tag <> value Then
                MyBase.Tag = value
            End If
        End Set
    End Property
#End Region

#Region " New / Dispose "
    Private context As BufferedGraphicsContext
    Private grafx As BufferedGraphics
    Private timer1 As Timer
    Private count As Byte

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        debugClassName = "CustomPanel"
        Me.DoubleBuffered = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Base disposal sits in Finally, so it runs even if disposing the components container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region

#Region " Methods "

#End Region

    Private components As IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.ResumeLayout(False)
    End Sub
#Region " EVENTS "
    Private eventshandlers As New System.Collections.ArrayList
#End Region

End Class
