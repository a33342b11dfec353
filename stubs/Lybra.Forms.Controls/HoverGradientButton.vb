' Stand-in for Lybra.Forms.Controls.HoverGradientButton (an outside library no registry serves):
' a panel painted as a button, with a gradient for each state (normal, hover, pressed, selected),
' an image, a text and a tool tip. Check and radio buttons change Selected before Click is raised.
Public Class HoverGradientButton
    Inherits Panel

    Public Enum HoverButtonType
        Pushbutton
        Checkbutton
        Radiobutton
    End Enum

    Private ReadOnly tip As New ToolTip With {.Active = False}
    Private isSelected As Boolean
    Private hovering As Boolean
    Private pressed As Boolean

    Public Property BackColor1 As Color = SystemColors.ControlLightLight
    Public Property BackColor2 As Color = SystemColors.Control
    Public Property HoverColor1 As Color = SystemColors.ControlLightLight
    Public Property HoverColor2 As Color = SystemColors.ControlLight
    Public Property ClickColor1 As Color = SystemColors.ControlDark
    Public Property ClickColor2 As Color = SystemColors.ControlDarkDark
    Public Property SelectedColor1 As Color = SystemColors.ControlDark
    Public Property SelectedColor2 As Color = SystemColors.ControlDarkDark
    Public Property SelectedHoverColor1 As Color = SystemColors.ControlDark
    Public Property SelectedHoverColor2 As Color = SystemColors.ControlDarkDark
    Public Property HoverForeColor As Color = SystemColors.ControlText
    Public Property BorderNormalColor As Color = Color.Black
    Public Property BorderHoverColor As Color = Color.Black
    Public Property BorderSelectedColor As Color = Color.Black
    Public Property BorderSelected As Boolean
    ''' <summary>The button draws its own border in the colour of its state.</summary>
    Public Shadows Property BorderStyle As BorderStyle
    Public Property OptionGroup As Integer
    Public Property ButtonType As HoverButtonType = HoverButtonType.Pushbutton
    Public Property Image As Image
    Public Property ImageSelected As Image
    Public Property ImageAlign As ContentAlignment = ContentAlignment.MiddleCenter
    Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleCenter

    Public Property Selected As Boolean
        Get
            Return isSelected
        End Get
        Set(ByVal value As Boolean)
            isSelected = value
            Invalidate()
        End Set
    End Property

    Public Property ToolTipActive As Boolean
        Get
            Return tip.Active
        End Get
        Set(ByVal value As Boolean)
            tip.Active = value
        End Set
    End Property

    Public Property ToolTipText As String
        Get
            Return tip.GetToolTip(Me)
        End Get
        Set(ByVal value As String)
            tip.SetToolTip(Me, value)
        End Set
    End Property

    ''' <summary>
    ''' With OptionGroup 0 a check or radio button flips; in another group it is selected and the
    ''' other selectable buttons of that group in the same parent are deselected.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        If ButtonType <> HoverButtonType.Pushbutton Then
            If OptionGroup = 0 Then
                Selected = Not Selected
            Else
                For Each other As Control In Parent.Controls
                    Dim button As HoverGradientButton = TryCast(other, HoverGradientButton)
                    If button IsNot Nothing AndAlso button IsNot Me AndAlso button.OptionGroup = OptionGroup AndAlso button.ButtonType <> HoverButtonType.Pushbutton Then
                        button.Selected = False
                    End If
                Next
                Selected = True
            End If
        End If
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        hovering = True
        Invalidate()
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        hovering = False
        pressed = False
        Invalidate()
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        pressed = e.Button = MouseButtons.Left
        Invalidate()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        pressed = False
        Invalidate()
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        Dim colours As Color() = {BackColor1, BackColor2}
        If pressed Then
            colours = {ClickColor1, ClickColor2}
        ElseIf Selected AndAlso hovering Then
            colours = {SelectedHoverColor1, SelectedHoverColor2}
        ElseIf Selected Then
            colours = {SelectedColor1, SelectedColor2}
        ElseIf hovering Then
            colours = {HoverColor1, HoverColor2}
        End If
        GradientPanelXP.FillGradient(e.Graphics, ClientRectangle, colours(0), colours(1), LinearGradientMode.Vertical)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If BorderStyle = BorderStyle.FixedSingle Then
            Dim border As Color = BorderNormalColor
            If Selected AndAlso BorderSelected Then
                border = BorderSelectedColor
            ElseIf hovering Then
                border = BorderHoverColor
            End If
            Using pen As New Pen(border)
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
        End If
        Dim picture As Image = Image
        If Selected AndAlso ImageSelected IsNot Nothing Then picture = ImageSelected
        If picture IsNot Nothing Then
            e.Graphics.DrawImage(picture, New Rectangle(Place(picture.Size, ImageAlign), picture.Size))
        End If
        If Text <> "" Then
            Using brush As New SolidBrush(If(hovering, HoverForeColor, ForeColor))
                e.Graphics.DrawString(Text, Font, brush, Place(Size.Ceiling(e.Graphics.MeasureString(Text, Font)), TextAlign))
            End Using
        End If
        MyBase.OnPaint(e)
    End Sub

    ''' <summary>Where content of the given size goes inside the button for an alignment.</summary>
    Private Function Place(ByVal content As Size, ByVal align As ContentAlignment) As Point
        Dim a As Integer = CInt(align)
        Dim x As Integer = Width - content.Width
        If (a And &H111) <> 0 Then
            x = 0
        ElseIf (a And &H222) <> 0 Then
            x \= 2
        End If
        Dim y As Integer = Height - content.Height
        If a < &H10 Then
            y = 0
        ElseIf a < &H100 Then
            y \= 2
        End If
        Return New Point(x, y)
    End Function

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then tip.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
