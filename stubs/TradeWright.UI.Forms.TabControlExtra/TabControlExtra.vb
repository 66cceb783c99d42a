' Stand-in for the TradeWright.UI.Forms.TabControlExtra library, which no package registry serves:
' a TabControl that draws its tabs from its style provider's colours and closes a tab when that
' tab's closer is clicked, with only the members that Form1.Designer.vb sets.
Namespace Global.TradeWright.UI.Forms

    Public Enum TabStyle
        Chrome
    End Enum

    Public Enum BlendStyle
        Normal
    End Enum

    ''' <summary>The colours and layout settings that a TabControlExtra draws its tabs with.</summary>
    Public Class TabStyleProvider
        Private ReadOnly owner As TabControlExtra

        Friend Sub New(owner As TabControlExtra)
            Me.owner = owner
        End Sub

        Public Property BlendStyle As BlendStyle
        Public Property BorderColorDisabled As Color
        Public Property BorderColorFocused As Color
        Public Property BorderColorHighlighted As Color
        Public Property BorderColorSelected As Color
        Public Property BorderColorUnselected As Color
        Public Property CloserButtonFillColorFocused As Color
        Public Property CloserButtonFillColorFocusedActive As Color
        Public Property CloserButtonFillColorHighlighted As Color
        Public Property CloserButtonFillColorHighlightedActive As Color
        Public Property CloserButtonFillColorSelected As Color
        Public Property CloserButtonFillColorSelectedActive As Color
        Public Property CloserButtonFillColorUnselected As Color
        Public Property CloserButtonOutlineColorFocused As Color
        Public Property CloserButtonOutlineColorFocusedActive As Color
        Public Property CloserButtonOutlineColorHighlighted As Color
        Public Property CloserButtonOutlineColorHighlightedActive As Color
        Public Property CloserButtonOutlineColorSelected As Color
        Public Property CloserButtonOutlineColorSelectedActive As Color
        Public Property CloserButtonOutlineColorUnselected As Color
        Public Property CloserColorFocused As Color
        Public Property CloserColorFocusedActive As Color
        Public Property CloserColorHighlighted As Color
        Public Property CloserColorHighlightedActive As Color
        Public Property CloserColorSelected As Color
        Public Property CloserColorSelectedActive As Color
        Public Property CloserColorUnselected As Color
        Public Property FocusTrack As Boolean
        Public Property HotTrack As Boolean
        Public Property ImageAlign As ContentAlignment
        Public Property Opacity As Single
        Public Property Overlap As Integer
        Public Property PageBackgroundColorDisabled As Color
        Public Property PageBackgroundColorFocused As Color
        Public Property PageBackgroundColorHighlighted As Color
        Public Property PageBackgroundColorSelected As Color
        Public Property PageBackgroundColorUnselected As Color
        Public Property SelectedTabIsLarger As Boolean
        Public Property ShowTabCloser As Boolean
        Public Property TabColorDisabled1 As Color
        Public Property TabColorDisabled2 As Color
        Public Property TabColorFocused1 As Color
        Public Property TabColorFocused2 As Color
        Public Property TabColorHighLighted1 As Color
        Public Property TabColorHighLighted2 As Color
        Public Property TabColorSelected1 As Color
        Public Property TabColorSelected2 As Color
        Public Property TabColorUnSelected1 As Color
        Public Property TabColorUnSelected2 As Color
        Public Property TabPageMargin As Padding
        Public Property TextColorFocused As Color
        Public Property TextColorHighlighted As Color
        Public Property TextColorSelected As Color
        Public Property TextColorUnselected As Color

        ''' <summary>The room around each tab's text, which leaves space for the closer.</summary>
        Public Property Padding As Point
            Get
                Return owner.Padding
            End Get
            Set(value As Point)
                owner.Padding = value
            End Set
        End Property
    End Class

    ''' <summary>A TabControl that draws its own tabs, each with a closer that removes it.</summary>
    Public Class TabControlExtra
        Inherits TabControl

        Private Const CloserSize As Integer = 8
        Private hotIndex As Integer = -1

        Public Property DisplayStyle As TabStyle
        Public ReadOnly Property DisplayStyleProvider As TabStyleProvider

        Public Sub New()
            DisplayStyleProvider = New TabStyleProvider(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>
        ''' The closer is a fixed 8-pixel cross, set 6 pixels in from the tab's right edge and
        ''' centred vertically. For example, a tab from x=100 to 180 and y=0 to 24 gets its closer
        ''' at (180-8-6, 0+(24-8)\2) = (166, 8), sized 8x8.
        ''' </summary>
        Private Function CloserRect(index As Integer) As Rectangle
            Dim tab = GetTabRect(index)
            Return New Rectangle(tab.Right - CloserSize - 6, tab.Top + (tab.Height - CloserSize) \ 2, CloserSize, CloserSize)
        End Function

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' The tabs take their height from the font and the provider's padding.
            ItemSize = New Size(ItemSize.Width, Font.Height + 2 * Padding.Y + 4)
            For Each page As TabPage In TabPages
                page.BackColor = DisplayStyleProvider.PageBackgroundColorSelected
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            If Created Then e.Control.BackColor = DisplayStyleProvider.PageBackgroundColorSelected
            MyBase.OnControlAdded(e)
        End Sub

        ''' <summary>
        ''' Of the provider's settings, this stub draws only with PageBackgroundColorSelected,
        ''' HotTrack, ShowTabCloser, Padding and the Selected, Highlighted and Unselected tab, text,
        ''' border and closer colours. DisplayStyle and the other settings are stored but change
        ''' nothing, whereas the real library draws with them.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim style = DisplayStyleProvider
            Dim g = e.Graphics
            g.Clear(style.PageBackgroundColorSelected)
            For i = 0 To TabCount - 1
                Dim tab = GetTabRect(i)
                Dim selected = i = SelectedIndex
                Dim hot = Not selected AndAlso style.HotTrack AndAlso i = hotIndex
                Dim color1 = If(selected, style.TabColorSelected1, If(hot, style.TabColorHighLighted1, style.TabColorUnSelected1))
                Dim color2 = If(selected, style.TabColorSelected2, If(hot, style.TabColorHighLighted2, style.TabColorUnSelected2))
                Dim textColor = If(selected, style.TextColorSelected, If(hot, style.TextColorHighlighted, style.TextColorUnselected))
                Dim border = If(selected, style.BorderColorSelected, If(hot, style.BorderColorHighlighted, style.BorderColorUnselected))
                Using brush As New LinearGradientBrush(tab, color1, color2, LinearGradientMode.Vertical), pen As New Pen(border)
                    g.FillRectangle(brush, tab)
                    g.DrawRectangle(pen, tab)
                End Using
                TextRenderer.DrawText(g, TabPages(i).Text, Font, tab, textColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                If style.ShowTabCloser Then
                    Dim closer = CloserRect(i)
                    Dim closerColor = If(selected, style.CloserColorSelected, If(hot, style.CloserColorHighlighted, style.CloserColorUnselected))
                    Using pen As New Pen(closerColor, 2)
                        g.DrawLine(pen, closer.Left, closer.Top, closer.Right, closer.Bottom)
                        g.DrawLine(pen, closer.Left, closer.Bottom, closer.Right, closer.Top)
                    End Using
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            Dim index = -1
            For i = 0 To TabCount - 1
                If GetTabRect(i).Contains(e.Location) Then index = i
            Next
            If index <> hotIndex Then
                hotIndex = index
                Invalidate()
            End If
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hotIndex = -1
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not DisplayStyleProvider.ShowTabCloser OrElse e.Button <> MouseButtons.Left Then Return
            For i = TabCount - 1 To 0 Step -1
                If CloserRect(i).Contains(e.Location) Then
                    Dim page = TabPages(i)
                    ' Select a neighbour first: Mono leaves the page hidden when it selects one itself.
                    If i = SelectedIndex AndAlso TabCount > 1 Then SelectedIndex = If(i = TabCount - 1, i - 1, i + 1)
                    TabPages.Remove(page)
                    page.Dispose()
                    Return
                End If
            Next
        End Sub
    End Class

End Namespace
