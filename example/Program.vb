Imports MyControls

''' <summary>
''' Puts each control of the library on one form, sets them going, and prints every event they
''' raise to the console: the control's name and the event's arguments.
''' </summary>
Module Program
    ''' <summary>
    ''' Each argument goes through Describe and the results are joined with ", ", so Print("X",
    ''' True) writes "X: True" and Print("X") with no arguments writes "X: ".
    ''' </summary>
    Sub Print(ByVal name As String, ByVal ParamArray args() As Object)
        Console.WriteLine(name & ": " & String.Join(", ", Array.ConvertAll(args, Function(a) Describe(a))))
    End Sub

    ''' <summary>
    ''' A StartEventArgs is printed as its Values pairs in key order, e.g. {Message=...;
    ''' Source=ScaleObject}, and one with no entries prints "{}"; Nothing prints "Nothing"; any
    ''' other argument uses its own ToString.
    ''' </summary>
    Function Describe(ByVal a As Object) As String
        Dim e = TryCast(a, VOBJLibInterfaces.StartEventArgs)
        If e Is Nothing Then Return If(a Is Nothing, "Nothing", a.ToString())
        Dim parts As New List(Of String)
        For Each k In e.Values.Keys
            parts.Add(k & "=" & CStr(e.Values(k)))
        Next
        Return "{" & String.Join("; ", parts) & "}"
    End Function

    ''' <summary>
    ''' Returns the control typed as T, so callers can attach handlers to events such as
    ''' FaderStarted without casting; the location is in the form's client coordinates.
    ''' </summary>
    Function Place(Of T As Control)(ByVal f As Form, ByVal c As T, ByVal name As String, ByVal x As Integer, ByVal y As Integer) As T
        c.Name = name
        c.Location = New Point(x, y)
        f.Controls.Add(c)
        Return c
    End Function

    <STAThread()>
    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Dim f As New Form With {.Text = "MyControls example", .Size = New Size(1120, 980), .AutoScroll = True}

        ' The gradient label is kept in a variable because the CrossFade button below uses it as
        ' the cross-fade partner.
        Dim glabel = Place(f, New GLabel With {.Text = "GLabel", .Size = New Size(200, 30), .BeginColor = Color.White, .EndColor = Color.SteelBlue}, "GLabel1", 10, 10)
        Dim grp = Place(f, New GrpBox With {.Text = "GrpBox", .Size = New Size(200, 70)}, "GrpBox1", 10, 50)
        ' Both radio buttons go into the group box's Controls, not the form's, so their locations
        ' are relative to the group box; only the first starts checked.
        Dim r1 As New RadioBtn With {.Name = "RadioBtn1", .Text = "RadioBtn 1", .Location = New Point(10, 20), .AutoSize = True, .Checked = True}
        Dim r2 As New RadioBtn With {.Name = "RadioBtn2", .Text = "RadioBtn 2", .Location = New Point(100, 20), .AutoSize = True}
        grp.Controls.Add(r1)
        grp.Controls.Add(r2)
        For Each r In New RadioBtn() {r1, r2}
            ' One handler shape serves both buttons, and the sender's name tells the two apart in
            ' the output.
            AddHandler r.CheckedChanged, Sub(s, e) Print(s.Name & ".CheckedChanged", s.Checked)
        Next

        Dim panel = Place(f, New CustomPanel With {.Size = New Size(200, 30), .BackColor = Color.Beige}, "CustomPanel1", 10, 130)
        AddHandler panel.TagChanged, Sub(s, key) Print("CustomPanel1.TagChanged", key)
        ' The handler is attached before SettKey is set, so if this assignment raises TagChanged
        ' it is printed.
        panel.SettKey = "ExampleKey"

        Dim fader = Place(f, New FadingLabel With {.ffText = "Hello from FadingLabel", .Size = New Size(200, 30)}, "FadingLabel1", 10, 170)
        AddHandler fader.FaderStarted, Sub(s, cross) Print("FadingLabel1.FaderStarted", cross)
        AddHandler fader.FaderPaused, Sub(s, cross) Print("FadingLabel1.FaderPaused", cross)
        AddHandler fader.FaderContinued, Sub(s, cross) Print("FadingLabel1.FaderContinued", cross)
        AddHandler fader.FaderFinished, Sub(s, cross) Print("FadingLabel1.FaderFinished", cross)
        Dim fadeButton = Place(f, New Button With {.Text = "Fade", .Size = New Size(95, 25)}, "FadeButton", 10, 205)
        ' The click arguments are ignored; each button only starts the fader.
        AddHandler fadeButton.Click, Sub() fader.Fade()
        Dim crossButton = Place(f, New Button With {.Text = "CrossFade", .Size = New Size(95, 25)}, "CrossFadeButton", 115, 205)
        AddHandler crossButton.Click, Sub() fader.CrossFade(glabel)

        Dim colors = Place(f, New ColorListControl, "ColorListControl1", 10, 240)
        AddHandler colors.ColorMouseMoveEventHandler, Sub(s, e) Print("ColorListControl1.ColorMouseMoveEventHandler", e)
        AddHandler colors.ColorMouseLeaveEventHandler, Sub(s, e) Print("ColorListControl1.ColorMouseLeaveEventHandler", e)
        Dim list As New List(Of ColorItem)
        For Each c In New Color() {Color.Red, Color.Green, Color.Blue, Color.Orange}
            ' IDs follow insertion order, 1 to 4, and each Color is split into its components,
            ' e.g. Orange gives R 255, G 165, B 0.
            list.Add(New ColorItem With {.ID = list.Count + 1, .R = c.R, .G = c.G, .B = c.B})
        Next
        ' Loading waits for the form's first Shown event, which comes after Application.Run has
        ' started the message loop.
        AddHandler f.Shown, Sub() colors.LoadColorList(list)

        Dim schema = Place(f, New ColorSchema, "ColorSchema1", 250, 10)
        AddHandler schema.CheckedChanged, Sub(s, n) Print("ColorSchema1.CheckedChanged", n)
        Dim schemaSmall = Place(f, New ColorSchemaSmall With {.NumberOfSchemas = 6}, "ColorSchemaSmall1", 250, 120)
        AddHandler schemaSmall.CheckedChanged, Sub(s, n) Print("ColorSchemaSmall1.CheckedChanged", n)

        Dim mover = Place(f, New MoveControlButtons, "MoveControlButtons1", 250, 170)
        AddHandler mover.ControlActionEventHandler, Sub(s, action) Print("MoveControlButtons1.ControlActionEventHandler", action)

        Dim prec = Place(f, New PrecisionInput, "PrecisionInput1", 500, 10)
        ' This event passes only the sender, so the printed value is read back from its Precision
        ' property.
        AddHandler prec.ValueChanged, Sub(s) Print("PrecisionInput1.ValueChanged", s.Precision)
        Dim precSmall = Place(f, New PrecisionInputSmall, "PrecisionInputSmall1", 500, 120)
        AddHandler precSmall.ValueChanged, Sub(s) Print("PrecisionInputSmall1.ValueChanged", s.Precision)

        Dim slider = Place(f, New RGBColorSlider, "RGBColorSlider1", 500, 200)
        AddHandler slider.ColorChanged, Sub(s, c) Print("RGBColorSlider1.ColorChanged", c)

        ' Object initializers assign in the order written, so datatype and Autovalidate are set
        ' before Text is.
        Dim box = Place(f, New TextInputbox With {.datatype = Globals.DataTypes.UnsignedInt8, .Autovalidate = True, .Text = "128", .Width = 150}, "TextInputbox1", 500, 420)
        AddHandler box.ErrorStatusChanged, Sub(s, bError) Print("TextInputbox1.ErrorStatusChanged", bError)
        AddHandler box.TextValueChanged, Sub(s, e) Print("TextInputbox1.TextValueChanged", s.Text)

        Dim onOff = Place(f, New OnOffInputControlSmall With {.Label = "On/Off", .Size = New Size(110, 24)}, "OnOffInputControlSmall1", 10, 560)
        AddHandler onOff.CheckedChanged, Sub(s, b) Print("OnOffInputControlSmall1.CheckedChanged", b)
        ' NoZero has the same value as NotZeroRequirement in Globals.ExtendedCheck, and X, Y, Z
        ' and Scale all start at 1.
        Dim threeVal = Place(f, New ThreeValWithAuto With {.AutovalidateValues = True, .DataType = Globals.DataTypes.UnsignedLong, .ExtendedCheck = Globals.ExtendedCheck.NoZero, .X = 1, .Y = 1, .Z = 1, .Scale = 1, .ShowProp = True, .ShowAuto = True}, "ThreeValWithAuto1", 130, 560)
        AddHandler threeVal.ErrorStatusChanged, Sub(s, b) Print("ThreeValWithAuto1.ErrorStatusChanged", b)
        Dim angles = Place(f, New RotationAnglesInputControl With {.Size = New Size(290, 29)}, "RotationAnglesInputControl1", 560, 560)
        AddHandler angles.ErrorStatusChanged, Sub(s, b) Print("RotationAnglesInputControl1.ErrorStatusChanged", b)
        Dim overlay = Place(f, New TransparentControl With {.Text = "TransparentControl", .Size = New Size(200, 30), .ForeColor = Color.Yellow, .TransparentColor = Color.FromArgb(64, 64, 64), .Opacity = 0.5}, "TransparentControl1", 10, 600)

        ' The mesh panel, joined to the OBJ mesh named on the command line.
        Dim panelMesh = Place(f, New MeshAdjustmentPanel, "MeshAdjustmentPanel1", 10, 650)
        ' Declared before the handlers so the completed handler captures the variable; it stays
        ' Nothing when no file is named, and then no points are printed.
        Dim mesh As ObjMesh.Mesh = Nothing
        AddHandler panelMesh.TransformationStartedEventHandler, Sub(s, e) Print("MeshAdjustmentPanel1.TransformationStartedEventHandler", e)
        AddHandler panelMesh.TransformationErrorEventHandler, Sub(s, e) Print("MeshAdjustmentPanel1.TransformationErrorEventHandler", e)
        AddHandler panelMesh.TransformationCompletedEventHandler,
            Sub(s, e)
                Print("MeshAdjustmentPanel1.TransformationCompletedEventHandler", e)
                If mesh IsNot Nothing Then
                    ' Each point's components are joined inside parentheses, e.g. a point 1, 2, 3
                    ' prints as (1, 2, 3), with points separated by spaces.
                    Console.WriteLine("  points: " & String.Join(" ", mesh.Points.ConvertAll(Function(p) "(" & String.Join(", ", p) & ")")))
                End If
            End Sub
        ' Without a command-line argument none of these properties are set.
        If args.Length > 0 Then
            mesh = ObjMesh.Mesh.Load(args(0))
            ' The one loaded mesh object is given to the panel as its object info, transformer,
            ' rippler and cloner.
            panelMesh.ObjectInfo = mesh
            panelMesh.TransformationMatrixBuilder = New ObjMesh.MatrixBuilder
            panelMesh.MessageAgent = New ObjMesh.ConsoleMessenger
            panelMesh.meshTransformer = mesh
            panelMesh.meshRippler = mesh
            panelMesh.meshCloner = mesh
        End If

        ' Runs the message loop on this thread and returns only when the form closes.
        Application.Run(f)
    End Sub

    ''' <summary>An item of the list LoadColorList reads: ID, R, G and B.</summary>
    Public Class ColorItem
        Public ID, R, G, B As Integer
    End Class
End Module
