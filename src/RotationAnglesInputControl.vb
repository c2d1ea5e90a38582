Option Compare Text
Imports System.ComponentModel
''' <summary>
''' Three rotation angles in degrees (X, Y and Z axis), each checked as a signed number. isError
''' and ErrorStatusChanged come from ThreeValWithAuto, whose proportional and auto options stay
''' hidden here.
''' </summary>
Public Class RotationAnglesInputControl
    Inherits ThreeValWithAuto

    ''' <summary>
    ''' White until DrawingColor is set, and read on every paint of pValues.
    ''' </summary>
    Private m_DrawingColor As Color = Color.White

    Public Sub New()
        MyBase.New()
        ' ShowProp and ShowAuto hide only the check boxes. The base class still reads Prop and
        ' Auto when it works out isError.
        Me.ShowProp = False
        Me.ShowAuto = False
        ' These base setters pass each option to all four base fields, the hidden scale field
        ' included, so that field is also checked as a Double with default 0.
        Me.DataType = Globals.DataTypes.Double
        Me.DefaultValue = 0
        Me.AutovalidateValues = True
    End Sub

    <Category("Data")> Public Property XAngle() As Double
        Get
            ' Reads through the base X, which parses with Val. Text such as "12abc" gives 12, and
            ' text with no leading number gives 0.
            Return Me.X
        End Get
        Set(ByVal value As Double)
            Me.X = value
        End Set
    End Property
    <Category("Data")> Public Property YAngle() As Double
        Get
            Return Me.Y
        End Get
        Set(ByVal value As Double)
            Me.Y = value
        End Set
    End Property
    <Category("Data")> Public Property ZAngle() As Double
        Get
            Return Me.Z
        End Get
        Set(ByVal value As Double)
            Me.Z = value
        End Set
    End Property

    ''' <summary>
    ''' LabelFontColor also colours the Prop and Auto check boxes, not only the axis labels.
    ''' </summary>
    <Category("Appearance")> Public Property LabelForeColor() As Color
        Get
            Return Me.LabelFontColor
        End Get
        Set(ByVal value As Color)
            Me.LabelFontColor = value
        End Set
    End Property
    <Category("Appearance")> Public Property InputFont() As Font
        Get
            ' The getter reports only the first field, and the setter leaves the scale field's
            ' font unchanged.
            Return txtValue1.Font
        End Get
        Set(ByVal value As Font)
            txtValue1.Font = value
            txtValue2.Font = value
            txtValue3.Font = value
        End Set
    End Property
    <Category("Appearance")> Public Property InputBackColor() As Color
        Get
            Return Me.TextBackColor
        End Get
        Set(ByVal value As Color)
            ' A field already in error keeps its error colour on screen, as TextBackColor in the
            ' base class only recolours fields not in error.
            Me.TextBackColor = value
        End Set
    End Property
    <Category("Appearance")> Public Property InputForeColor() As Color
        Get
            Return Me.TextForeColor
        End Get
        Set(ByVal value As Color)
            Me.TextForeColor = value
        End Set
    End Property
    <Category("Appearance")> Public Property ShowAxisLabels() As Boolean
        Get
            Return lblValue1.Visible
        End Get
        Set(ByVal value As Boolean)
            lblValue1.Visible = value
            lblValue2.Visible = value
            lblValue3.Visible = value
        End Set
    End Property
    ''' <summary>Colour of the line drawn under the three angles.</summary>
    <Category("Appearance")> Public Property DrawingColor() As Color
        Get
            Return m_DrawingColor
        End Get
        Set(ByVal value As Color)
            m_DrawingColor = value
            ' Invalidate makes pValues repaint, so the line takes the new colour at once.
            pValues.Invalidate()
        End Set
    End Property

    Private Sub pValues_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles pValues.Paint
        Using p As New Pen(m_DrawingColor)
            ' Height - 1 is the lowest pixel row inside the panel. For a panel 30 high the line is
            ' drawn at y = 29, running from the left edge to the right edge of the third field.
            e.Graphics.DrawLine(p, 0, pValues.Height - 1, txtValue3.Right, pValues.Height - 1)
        End Using
    End Sub
End Class
