''' <summary>
''' The toolbar's renderer: square-edged professional rendering whose item highlights and
''' separators follow a dark or a light colour scheme. The strip keeps its own BackColor.
''' </summary>
Public Class clsMyToolStripRenderer
    Inherits ToolStripProfessionalRenderer

    Public Property LightColorScheme As Boolean

    Protected Overrides Sub OnRenderToolStripBackground(ByVal e As ToolStripRenderEventArgs)
        Using brush As New SolidBrush(e.BackColor)
            e.Graphics.FillRectangle(brush, e.AffectedBounds)
        End Using
    End Sub

    Protected Overrides Sub OnRenderButtonBackground(ByVal e As ToolStripItemRenderEventArgs)
        RenderHighlight(e, CType(e.Item, ToolStripButton).Checked)
    End Sub

    Protected Overrides Sub OnRenderDropDownButtonBackground(ByVal e As ToolStripItemRenderEventArgs)
        RenderHighlight(e, False)
    End Sub

    Protected Overrides Sub OnRenderSplitButtonBackground(ByVal e As ToolStripItemRenderEventArgs)
        RenderHighlight(e, False)
        ' The arrow part is the item's right edge, in the item's own coordinates.
        Dim splitButton = CType(e.Item, ToolStripSplitButton)
        Dim arrowBounds As New Rectangle(splitButton.Width - splitButton.DropDownButtonWidth, 0, splitButton.DropDownButtonWidth, splitButton.Height)
        DrawArrow(New ToolStripArrowRenderEventArgs(e.Graphics, splitButton, arrowBounds,
                                                    If(LightColorScheme, Color.Black, Color.White), ArrowDirection.Down))
    End Sub

    Protected Overrides Sub OnRenderSeparator(ByVal e As ToolStripSeparatorRenderEventArgs)
        Dim middle As Integer = e.Item.Width \ 2
        Using pen As New Pen(If(LightColorScheme, Color.FromArgb(160, 160, 160), Color.FromArgb(70, 70, 70)))
            e.Graphics.DrawLine(pen, middle, 4, middle, e.Item.Height - 4)
        End Using
    End Sub

    ''' <summary>
    ''' Fills a hovered, pressed or checked item with the scheme's highlight; other items stay clear.
    ''' </summary>
    Private Sub RenderHighlight(ByVal e As ToolStripItemRenderEventArgs, ByVal checked As Boolean)
        Dim item As ToolStripItem = e.Item
        Dim fill As Color
        If item.Pressed OrElse (checked AndAlso item.Selected) Then
            fill = If(LightColorScheme, Color.FromArgb(170, 170, 170), Color.FromArgb(90, 90, 90))
        ElseIf item.Selected OrElse checked Then
            fill = If(LightColorScheme, Color.FromArgb(215, 215, 215), Color.FromArgb(55, 55, 55))
        Else
            Return
        End If
        Using brush As New SolidBrush(fill)
            e.Graphics.FillRectangle(brush, New Rectangle(Point.Empty, item.Size))
        End Using
    End Sub

End Class
