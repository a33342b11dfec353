' Stand-in for Lybra.Forms.Controls.HoverButtonBand (an outside library no registry serves):
' the band that holds the buttons, painted as a vertical gradient. The buttons keep the
' locations the form gives them.
Public Class HoverButtonBand
    Inherits Panel

    Public Property BackColor1 As Color = SystemColors.Control
    Public Property BackColor2 As Color = SystemColors.ControlDark
    Public Property AutoArrangeButtonSpace As Integer
    Public Property AutoArrangMargin As Integer
    Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleCenter

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        GradientPanelXP.FillGradient(e.Graphics, ClientRectangle, BackColor1, BackColor2, LinearGradientMode.Vertical)
    End Sub
End Class
