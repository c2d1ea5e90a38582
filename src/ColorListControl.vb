' A user control that lists colors as rows of three bordered labels on Panel1: a swatch filled
' with the color, a bold ID and an "r , g , b" text. AddNew builds one row and appends to three
' parallel lists; RenderList then places every row and sizes the panel and control; ClearList
' removes and disposes the rows. Rows added with AddNew sit at their default location until
' RenderList runs, so callers add first and render after, as LoadColorList does. Mouse movement
' over the control, the panel or any row label raises ColorMouseMoveEventHandler, and leaving the
' control raises ColorMouseLeaveEventHandler.
Option Compare Text

<System.Drawing.ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\ColorList.bmp")> Public Class ColorListControl

    ''' <summary>
    ''' Parallel to m_List: AddNew appends to m_ListColors, m_ListID and m_List together, so index i
    ''' in each refers to the same row.
    ''' </summary>
    Dim m_ListColors As New List(Of Color)
    Dim m_ListID As New List(Of Integer)

    Class ColorListItem
        Public Sub New()
            'Nothing
        End Sub
        Public Sub New(ByRef c As Label, ByRef id As Label, ByRef rgb As Label)
            m_col = c
            m_id = id
            m_rgbstr = rgb
        End Sub
        Private m_col As New Label
        Public Property col() As Label
            Get
                Return m_col
            End Get
            Set(ByVal Value As Label)
                m_col = Value
            End Set
        End Property
        Private m_id As New Label
        Public Property id() As Label
            Get
                Return m_id
            End Get
            Set(ByVal Value As Label)
                m_id = Value
            End Set
        End Property
        Private m_rgbstr As New Label
        Public Property rgbstr() As Label
            Get
                Return m_rgbstr
            End Get
            Set(ByVal Value As Label)
                m_rgbstr = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry per row in the order added; RenderList stacks them top to bottom in this order,
    ''' and Count reports its size.
    ''' </summary>
    Dim m_List As New List(Of ColorListItem)

    ''' <summary>
    ''' A row spans 198 px (swatch 0 to 20, ID 19 to 49, text 48 to 198), so this width leaves 17 px
    ''' to the right of the rows.
    ''' </summary>
    Dim iOrgWidth As Integer = 215

    Public ReadOnly Property Count() As Integer
        Get
            Return m_List.Count
        End Get
    End Property


    ''' <summary>
    ''' Rows added before Load, e.g. from the host form's constructor, are kept because the lists
    ''' are replaced only when m_List is empty.
    ''' </summary>
    Private Sub loading(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'reset, unless the host already added rows, e.g. in its form's constructor
        If m_List.Count = 0 Then
            m_ListColors = New List(Of Color)
            m_ListID = New List(Of Integer)
            m_List = New List(Of ColorListItem)
        End If
        Button1.Visible = False

        Me.AutoScroll = False
        Panel1.AutoScroll = False
        Panel1.Top = 1
        Panel1.Left = 1
        Panel1.Width = iOrgWidth
        Panel1.Height = Me.Height()

        ' Removing before adding keeps this subscription to one, even if Load runs more than once.
        RemoveHandler Panel1.MouseMove, AddressOf RaiseColorOverEvent
        AddHandler Panel1.MouseMove, AddressOf RaiseColorOverEvent

    End Sub


    ''' <summary>
    ''' The list is late-bound: it needs Count and Item(index), and each item needs ID, R, G and B
    ''' members. With Nothing, only the existing rows are rendered.
    ''' </summary>
    <CLSCompliant(False)> Public Sub LoadColorList(Optional ByVal voColorList As Object = Nothing)

        If Not voColorList Is Nothing Then
            Dim iCount As Integer
            For iCount = 0 To voColorList.Count - 1
                AddNew(voColorList.Item(iCount).ID, voColorList.Item(iCount).R, voColorList.Item(iCount).G, voColorList.Item(iCount).B)
            Next iCount
        End If

        'once just after the form opens with the old elements
        RenderList()
        Me.Refresh()

        'drawing and true color change is after one event 
        'hence let drop the code off here, used ot add one itme for all

    End Sub


    ''' <summary>
    ''' Color.FromArgb throws for any channel outside 0 to 255, and it runs before anything is
    ''' added, so a bad value leaves the lists unchanged.
    ''' </summary>
    Public Sub AddNew(ByVal iD As Integer, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
        'hmm slow code from adding one col at at a itme
        'but not significant, simplyfy debugging
        Dim col_ As Color = Color.FromArgb(255, r, g, b)
        m_ListColors.Add(col_)
        m_ListID.Add(iD)

        Dim ctrlColor As New Label
        ' The suffix is the new count, so the first row gets "collbl1", "idlbl1" and "rgblbl1";
        ' after ClearList empties m_ListID the numbering starts again at 1.
        ctrlColor.Name = "collbl" & m_ListID.Count
        ctrlColor.Text = " "
        ctrlColor.AutoSize = False
        ctrlColor.Height = 20
        ctrlColor.Width = 20
        ctrlColor.BorderStyle = BorderStyle.FixedSingle
        ctrlColor.BackColor = col_
        Panel1.Controls.Add(ctrlColor)
        ' On a new label these removes find nothing; they keep each handler attached at most once.
        RemoveHandler ctrlColor.TextChanged, AddressOf labelchange
        RemoveHandler ctrlColor.MouseMove, AddressOf RaiseColorOverEvent
        AddHandler ctrlColor.TextChanged, AddressOf labelchange
        AddHandler ctrlColor.MouseMove, AddressOf RaiseColorOverEvent


        Dim ctrlID As New Label
        ctrlID.Name = "idlbl" & m_ListID.Count
        ctrlID.Text = iD
        ctrlID.TextAlign = ContentAlignment.MiddleCenter
        ctrlID.AutoSize = False
        ctrlID.Height = 20
        ctrlID.Width = 30
        ' Each ID label gets its own Font, which ClearList disposes along with the label.
        ctrlID.Font = New Font("Arial", 10.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ctrlID.BorderStyle = BorderStyle.FixedSingle
        Panel1.Controls.Add(ctrlID)
        RemoveHandler ctrlID.TextChanged, AddressOf labelchange
        RemoveHandler ctrlID.MouseMove, AddressOf RaiseColorOverEvent
        AddHandler ctrlID.TextChanged, AddressOf labelchange
        AddHandler ctrlID.MouseMove, AddressOf RaiseColorOverEvent

        Dim ctrlRGBstr As New Label
        ctrlRGBstr.Name = "rgblbl" & m_ListID.Count
        ' For r=12, g=34, b=56 this gives "  12 , 34 , 56".
        ctrlRGBstr.Text = "  " & r & " , " & g & " , " & b
        ctrlRGBstr.AutoSize = False
        ctrlRGBstr.Height = 20
        ctrlRGBstr.Width = 150
        ctrlRGBstr.BorderStyle = BorderStyle.FixedSingle
        ctrlRGBstr.Font = New Font("Arial", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Panel1.Controls.Add(ctrlRGBstr)
        RemoveHandler ctrlRGBstr.TextChanged, AddressOf labelchange
        RemoveHandler ctrlRGBstr.MouseMove, AddressOf RaiseColorOverEvent
        AddHandler ctrlRGBstr.TextChanged, AddressOf labelchange
        AddHandler ctrlRGBstr.MouseMove, AddressOf RaiseColorOverEvent

        Dim collst As New ColorListItem(ctrlColor, ctrlID, ctrlRGBstr)
        m_List.Add(collst)

        'hmm lets stop scrolling and resizing, by rendering the list all at once not just the new line
        Panel1.Refresh()

    End Sub

    ''' <summary>
    ''' Repaints whichever row label raised TextChanged, called late-bound on sender.
    ''' </summary>
    Private Sub labelchange(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.refresh()
    End Sub

    ''' <summary>
    ''' Lays out all rows and resizes the control: an empty list shrinks it to 1 x 1 px; otherwise
    ''' rows step down 19 px, since 20 px labels overlap by one border line.
    ''' </summary>
    Public Sub RenderList()
        Dim iCount, iHeight As Integer

        If m_List.Count = 0 Then
            Me.Height = 1
            Me.Width = 1

        Else
            Me.Width = iOrgWidth

            ' The cutoff matches the formula below: 15 rows give 19 * 15 + 3 = 288, so longer
            ' lists stay 288 px high and scroll inside Panel1.
            If m_List.Count > 15 Then
                iHeight = 288 ' should use jump = 24
                Panel1.AutoScroll = True
            Else
                ' Equals 19 * count + 3; for 3 rows this is 60, and the last row ends at 57.
                iHeight = (20 * m_List.Count - (m_List.Count)) + 3
                Panel1.AutoScroll = False
            End If
            Panel1.Height = iHeight
            Me.Height = iHeight

            'add each control individually
            'x flexable starting first control
            Dim ix As Integer = 0
            For iCount = 0 To m_List.Count - 1
                m_List(iCount).col.Left = 0
                m_List(iCount).col.Top = ix
                ' Each label starts 1 px inside the one before so neighbouring borders share a
                ' line: ID at 19, text at 48.
                m_List(iCount).id.Left = m_List(iCount).col.Left + m_List(iCount).col.Width - 1  'just nudge to left
                m_List(iCount).id.Top = ix
                m_List(iCount).rgbstr.Left = m_List(iCount).id.Left + m_List(iCount).id.Width - 1  'just nudge to left
                m_List(iCount).rgbstr.Top = ix
                ' Adds 19 per row, so row 0 is at 0, row 1 at 19, row 2 at 38.
                ix += m_List(iCount).col.Height() - 1
            Next iCount

        End If

        Panel1.Refresh()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Labels are taken off the panel and then disposed with their fonts. The control keeps its
    ''' size until RenderList is called.
    ''' </summary>
    Public Sub ClearList()
        'reset
        m_ListColors.Clear()
        m_ListID.Clear()
        If m_List.Count > 0 Then
            Dim iCount As Integer
            For iCount = 0 To m_List.Count - 1
                ' Labels come off the panel before they are disposed.
                Panel1.Controls.Remove(m_List(iCount).col)
                Panel1.Controls.Remove(m_List(iCount).id)
                Panel1.Controls.Remove(m_List(iCount).rgbstr)
                ' A label does not dispose the fonts it was given.
                m_List(iCount).id.Font.Dispose()
                ' The swatch label was given no font of its own, so only the ID and text fonts are
                ' disposed here.
                m_List(iCount).rgbstr.Font.Dispose()
                m_List(iCount).col.Dispose()
                m_List(iCount).id.Dispose()
                m_List(iCount).rgbstr.Dispose()
            Next
        End If
        ' Emptied only after the loop, which reads every row from it.
        m_List.Clear()

        MyBase.Refresh()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Clicks on the hidden button and on the panel are both routed here and do nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Panel1.Click
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
    End Sub

    'uh vbsts modern
    Event ColorMouseMoveEventHandler(ByVal sender As Object, ByVal e As Object)
    ''' <summary>
    ''' Both events pass the control itself and a new StartEventArgs, not the mouse arguments, so a
    ''' handler cannot tell which row was under the pointer.
    ''' </summary>
    Event ColorMouseLeaveEventHandler(ByVal sender As Object, ByVal e As Object)

    ''' <summary>
    ''' Besides the sources in this Handles clause, every row label's MouseMove is attached here in
    ''' AddNew, and Panel1.MouseMove again in Load.
    ''' </summary>
    Private Sub RaiseColorOverEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseMove, Panel1.MouseHover, Me.MouseMove
        RaiseEvent ColorMouseMoveEventHandler(Me, New VOBJLibInterfaces.StartEventArgs())
    End Sub

    ''' <summary>
    ''' Only the control's own MouseLeave raises the leave event; the panel and labels are not
    ''' attached to it.
    ''' </summary>
    Private Sub RaiseColorLeaveEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        RaiseEvent ColorMouseLeaveEventHandler(Me, New VOBJLibInterfaces.StartEventArgs())
    End Sub

End Class
