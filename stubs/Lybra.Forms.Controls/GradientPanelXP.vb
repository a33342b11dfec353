' Stand-in for Lybra.Forms.Controls.GradientPanelXP (an outside library no registry serves):
' a panel whose background is a gradient from BackColor1 to BackColor2.
Public Class GradientPanelXP
    Inherits Panel

    Public Property BackColor1 As Color = SystemColors.Control
    Public Property BackColor2 As Color = SystemColors.ControlDark
    Public Property Gradient As LinearGradientMode = LinearGradientMode.Vertical

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        FillGradient(e.Graphics, ClientRectangle, BackColor1, BackColor2, Gradient)
    End Sub

    ''' <summary>Fills rect with a gradient; the three controls paint their backgrounds with it.</summary>
    Friend Shared Sub FillGradient(ByVal g As Graphics, ByVal rect As Rectangle, ByVal color1 As Color, ByVal color2 As Color, ByVal mode As LinearGradientMode)
        If rect.Width <= 0 OrElse rect.Height <= 0 Then Return
        Using brush As New LinearGradientBrush(rect, color1, color2, mode)
            g.FillRectangle(brush, rect)
        End Using
    End Sub
End Class
