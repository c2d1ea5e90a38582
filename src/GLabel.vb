' A Label that paints itself entirely: a horizontal gradient fill, its text centred, and a 3-pixel
' hatched frame, gray on the top and left and black on the bottom and right.
Imports System.Drawing.Drawing2D

<ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\GradientLabel.bmp")>
Public Class GLabel
    Inherits Label

#Region " Properties "
    Private cLeft As Color = SystemColors.ActiveCaption
    Private cRight As Color = SystemColors.Control
    ''' <summary>
    ''' BeginColor stores cRight, the colour at the right edge, and EndColor stores cLeft at the
    ''' left. Each setter invalidates, so the next paint uses the new colour.
    ''' </summary>
    Property BeginColor() As Color
        Get
            Return cRight
        End Get
        Set(ByVal Value As Color)
            cRight = Value
            Invalidate()
        End Set
    End Property
    Property EndColor() As Color
        Get
            Return cLeft
        End Get
        Set(ByVal Value As Color)
            cLeft = Value
            Invalidate()
        End Set
    End Property
#End Region

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim p1 As New Point(0, 0)
        Dim p3 As New Point(Width, 0)
        Dim lgbrush As New LinearGradientBrush(p1, p3, cLeft, cRight)
        Dim hbrush As New HatchBrush(HatchStyle.Percent90, Color.Gray)
        Dim hbrush2 As New HatchBrush(HatchStyle.Percent90, Color.Black)
        Dim rect As New Rectangle(0, 0, Width, Height)
        e.Graphics.FillRectangle(lgbrush, rect)
        Dim sbrush As New SolidBrush(foreColor)
        Dim format As New StringFormat()
        format.Alignment = StringAlignment.Center
        ' Centres one line of text vertically: a Height of 30 with a Font.Height of 13 puts the
        ' top at 8.5. Longer text wraps below that.
        Dim rectf As New RectangleF(0, Height / 2 - Font.Height / 2, Width, Height)
        e.Graphics.DrawString(Text, Font, sbrush, rectf, format)
        ' The top and left bands stop 3 pixels short, so the bottom and right bands, drawn
        ' afterwards, cover the corners.
        Dim RToP As New Rectangle(0, 0, Width - 3, 3)
        Dim RToL As New Rectangle(0, 0, 3, Height - 3)
        Dim RToB As New Rectangle(0, Height - 3, Width, 3)
        Dim RToR As New Rectangle(Width - 3, 0, 3, Height)
        e.Graphics.FillRectangle(hbrush, RToP)
        e.Graphics.FillRectangle(hbrush, RToL)
        e.Graphics.FillRectangle(hbrush2, RToB)
        e.Graphics.FillRectangle(hbrush2, RToR)
        lgbrush.Dispose()
        hbrush.Dispose()
        hbrush2.Dispose()
        sbrush.Dispose()
        format.Dispose()
    End Sub


End Class
