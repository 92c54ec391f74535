' Stand-in for MetroSuite.MetroTabControl: a TabControl with its tabs on the left, each painted
' in ItemColor / ItemForeColor, the selected one in SelectedItemColor / SelectedForeColor.
Public Class MetroTabControl
    Inherits TabControl

    Public Property ItemColor As Color = Color.White
    Public Property ItemForeColor As Color = Color.Black
    Public Property SelectedItemColor As Color = Color.Gray
    Public Property SelectedForeColor As Color = Color.White
    Public Property AnimationSpeed As Integer
    Public Property AutoStyle As Boolean
    Public Property BlockShortcuts As Boolean
    Public Property BorderColor As Color
    Public Property HeaderForeColor As Color
    Public Property HeaderItemColor As Color
    Public Property HoverBorderColor As Color
    Public Property HoverColor As Color
    Public Property SelectedBorderColor As Color
    Public Property SelectedItemLineColor As Color
    Public Property TabContainerColor As Color
    Public Property Style As Design.Style

    Public Sub New()
        Alignment = TabAlignment.Left
        DrawMode = TabDrawMode.OwnerDrawFixed
    End Sub

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        Dim selected As Boolean = e.Index = SelectedIndex
        Using brush As New SolidBrush(If(selected, SelectedItemColor, ItemColor))
            e.Graphics.FillRectangle(brush, e.Bounds)
        End Using
        TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, If(selected, SelectedForeColor, ItemForeColor),
                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        MyBase.OnDrawItem(e)
    End Sub
End Class
