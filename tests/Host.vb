Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the host for each test: a shown Form holding one InteropVideoToolstrip, and the mouse
''' that clicks its items.
''' </summary>
Public MustInherit Class HostedTest
    Implements IDisposable

    Protected ReadOnly Form As New Form With {.ClientSize = New Size(519, 60)}
    Protected ReadOnly Toolstrip As New InteropVideoToolstrip

    Protected Sub New()
        Form.Controls.Add(Toolstrip)
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>Calls a protected On... method of a control, as its window would.</summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Moves the mouse onto the item, presses and releases it, as the strip sees a click.</summary>
    Protected Shared Sub Click(ByVal item As ToolStripItem, Optional ByVal x As Integer = -1)
        Dim strip As ToolStrip = item.Owner
        If x < 0 Then x = item.Bounds.Width \ 2
        Dim at As New Point(item.Bounds.X + x, item.Bounds.Y + item.Bounds.Height \ 2)
        Raise(strip, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, at.X, at.Y, 0))
        Raise(strip, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
        Raise(strip, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
        Application.DoEvents()
    End Sub

End Class
