Option Compare Text
Imports System.ComponentModel
''' <summary>
''' A control that paints its Text, placed by TextStringAlignment and TextLineAlignment, over
''' TransparentColor at Opacity (0 to 1) while Transparent is on, so what lies under it shows through.
''' </summary>
Public Class TransparentControl
    Inherits System.Windows.Forms.Control

    ''' <summary>
    ''' OnPaint casts these values straight to StringAlignment, whose Near, Center and Far are 0, 1
    ''' and 2, so Left maps to Near and Right to Far; reordering or inserting members moves the
    ''' text.
    ''' </summary>
    Public Enum Align
        Left
        Center
        Right
    End Enum
    ''' <summary>
    ''' Cast the same way as Align: Top becomes Near, Middle Center and Bottom Far.
    ''' </summary>
    Public Enum VAlign
        Top
        Middle
        Bottom
    End Enum

    Private m_TextStringAlignment As Align = Align.Center
    Private m_TextLineAlignment As VAlign = VAlign.Middle
    Private m_TransparentColor As Color = Color.Black
    Private m_Opacity As Double = 0.5
    Private m_Transparent As Boolean = True

    Public Sub New()
        ' SupportsTransparentBackColor must be set before BackColor can take Color.Transparent,
        ' which otherwise throws; UserPaint and AllPaintingInWmPaint leave all drawing to OnPaint,
        ' and OptimizedDoubleBuffer avoids flicker.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        ' A transparent back color makes the parent's background be painted first, so the partly
        ' transparent fill in OnPaint blends over it.
        Me.BackColor = Color.Transparent
    End Sub

    <Category("Appearance")> Public Property TextStringAlignment() As Align
        Get
            Return m_TextStringAlignment
        End Get
        Set(ByVal value As Align)
            m_TextStringAlignment = value
            ' Each setter invalidates so the new value shows at the next paint.
            Me.Invalidate()
        End Set
    End Property
    <Category("Appearance")> Public Property TextLineAlignment() As VAlign
        Get
            Return m_TextLineAlignment
        End Get
        Set(ByVal value As VAlign)
            m_TextLineAlignment = value
            Me.Invalidate()
        End Set
    End Property
    <Category("Appearance")> Public Property TransparentColor() As Color
        Get
            Return m_TransparentColor
        End Get
        Set(ByVal value As Color)
            m_TransparentColor = value
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>How much of TransparentColor covers what lies under the control: 0 none, 1 all.</summary>
    <Category("Appearance")> Public Property Opacity() As Double
        Get
            Return m_Opacity
        End Get
        Set(ByVal value As Double)
            ' Clamped to 0 to 1 (1.5 is kept as 1, -0.2 as 0), so the alpha OnPaint derives stays
            ' within Color.FromArgb's 0 to 255.
            m_Opacity = Math.Max(0.0, Math.Min(1.0, value))
            Me.Invalidate()
        End Set
    End Property
    <Category("Appearance")> Public Property Transparent() As Boolean
        Get
            Return m_Transparent
        End Get
        Set(ByVal value As Boolean)
            m_Transparent = value
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        ' OnPaint draws Text itself, so a new text needs a repaint.
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' With Transparent on, the alpha is CInt(Opacity * 255): 0.5 gives 127.5, which CInt
        ' rounds to the even 128; with it off, the color's own alpha is used.
        Dim back As Color = If(m_Transparent, Color.FromArgb(CInt(m_Opacity * 255), m_TransparentColor), m_TransparentColor)
        Using b As New SolidBrush(back), t As New SolidBrush(Me.ForeColor), f As New StringFormat()
            e.Graphics.FillRectangle(b, Me.ClientRectangle)
            f.Alignment = CType(m_TextStringAlignment, StringAlignment)
            f.LineAlignment = CType(m_TextLineAlignment, StringAlignment)
            ' The text is drawn in ForeColor within the client rectangle, over the fill.
            e.Graphics.DrawString(Me.Text, Me.Font, t, Me.ClientRectangle, f)
        End Using
    End Sub
End Class
