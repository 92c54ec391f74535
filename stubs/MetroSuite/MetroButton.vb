' Stand-in for MetroSuite.MetroButton: a Button painted in DefaultColor, HoverColor,
' PressedColor or DisabledColor with a BorderColor frame.
Public Class MetroButton
    Inherits Button

    Public Property DefaultColor As Color = Color.White
    Public Property HoverColor As Color = Color.LightGray
    Public Property PressedColor As Color = Color.Gray
    Public Property DisabledColor As Color = Color.WhiteSmoke
    Public Property BorderColor As Color = Color.DimGray
    Public Property AutoStyle As Boolean
    Public Property IsRound As Boolean
    Public Property RoundingArc As Integer
    Public Property Style As Design.Style

    ' A Button repaints itself whenever the mouse enters, leaves, presses or releases it.
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim hovered As Boolean = ClientRectangle.Contains(PointToClient(MousePosition))
        Dim fill As Color = If(Not Enabled, DisabledColor, If(hovered AndAlso MouseButtons = MouseButtons.Left, PressedColor, If(hovered, HoverColor, DefaultColor)))
        Dim bounds As New Rectangle(0, 0, Width - 1, Height - 1)
        Using brush As New SolidBrush(fill), pen As New Pen(BorderColor)
            e.Graphics.FillRectangle(brush, bounds)
            e.Graphics.DrawRectangle(pen, bounds)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, bounds, If(Enabled, ForeColor, SystemColors.GrayText),
                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub
End Class
