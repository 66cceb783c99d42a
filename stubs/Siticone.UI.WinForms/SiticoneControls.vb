' Stand-in for the Siticone.UI.WinForms control library, which no package registry serves:
' the gradient panel and the round button that Form1 builds its title bar and sidebar from,
' with only the members that Form1.Designer.vb sets.
Namespace Global.Siticone.UI.WinForms.Enums
    ''' <summary>
    ''' Imitates two controls and their settings objects: a panel whose background is a linear
    ''' gradient between two colors, and a round button that tracks hover and left-press state from
    ''' mouse events and repaints on each change. The button fills its circle with the pressed
    ''' color, else the hovered fill, else its own. Of its state objects, only the hovered one's
    ''' colors and image are drawn.
    ''' </summary>
    Public Enum ShadowMode
        Circle
    End Enum
End Namespace

Namespace Global.Siticone.UI.WinForms

    ''' <summary>The shadow settings a designer sets; no shadow is drawn.</summary>
    Public Class ShadowDecoration
        Public Property Parent As Control
        Public Property Mode As Enums.ShadowMode
    End Class

    ''' <summary>The look a button takes in one of its states.</summary>
    Public Class ButtonState
        Public Property Parent As Control
        Public Property FillColor As Color
        Public Property ForeColor As Color
        Public Property Image As Image
    End Class

    ''' <summary>A panel painted as a gradient from FillColor to FillColor2.</summary>
    Public Class SiticoneGradientPanel
        Inherits Panel

        Public Property FillColor As Color
        Public Property FillColor2 As Color
        Public Property GradientMode As LinearGradientMode
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Using brush As New LinearGradientBrush(ClientRectangle, FillColor, FillColor2, GradientMode)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
        End Sub
    End Class

    ''' <summary>A round button that lights up under the mouse.</summary>
    Public Class SiticoneCircleButton
        Inherits Button

        Private hovered As Boolean
        Private pressed As Boolean

        Public Property FillColor As Color
        Public Property BorderColor As Color
        Public Property PressedColor As Color
        Public Property ImageSize As Size
        Public ReadOnly Property CheckedState As New ButtonState
        Public ReadOnly Property CustomImages As New ButtonState
        Public ReadOnly Property HoveredState As New ButtonState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Opaque, False)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovered = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovered = False
            pressed = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            pressed = e.Button = MouseButtons.Left
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            pressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim fill = FillColor
            Dim fore = ForeColor
            If hovered Then
                If Not HoveredState.FillColor.IsEmpty Then fill = HoveredState.FillColor
                If Not HoveredState.ForeColor.IsEmpty Then fore = HoveredState.ForeColor
            End If
            If pressed Then fill = PressedColor
            Dim circle As New Rectangle(0, 0, Width - 1, Height - 1)
            Using brush As New SolidBrush(fill), pen As New Pen(BorderColor)
                g.FillEllipse(brush, circle)
                g.DrawEllipse(pen, circle)
            End Using
            Dim image = If(hovered, HoveredState.Image, Nothing)
            If image IsNot Nothing Then
                Dim size = If(ImageSize.IsEmpty, image.Size, ImageSize)
                g.DrawImage(image, (Width - size.Width) \ 2, (Height - size.Height) \ 2, size.Width, size.Height)
            End If
            TextRenderer.DrawText(g, Text, Font, ClientRectangle, fore,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace
