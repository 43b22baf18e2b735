''' <summary>
''' Helpers for hosting the control in COM (ActiveX) containers: OLE colour conversion, and the
''' focus and validation events that such hosts do not raise for a UserControl.
''' </summary>
Friend Module ActiveXControlHelpers

    Friend Function GetColorFromOleColor(ByVal oleColor As Integer) As Color
        Return ColorTranslator.FromOle(oleColor)
    End Function

    Friend Function GetOleColorFromColor(ByVal color As Color) As Integer
        Return ColorTranslator.ToOle(color)
    End Function

    ''' <summary>
    ''' The control itself lost the focus: run the same leave-and-validation path as its children.
    ''' </summary>
    Friend Sub HandleFocus(ByVal control As InteropVideoToolstrip)
        control.ValidationHandler(control, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs handler whenever control, or any control inside it, now or added later, loses focus.
    ''' </summary>
    Friend Sub WireUpHandlers(ByVal control As Control, ByVal handler As EventHandler)
        AddHandler control.LostFocus, handler
        AddHandler control.ControlAdded, Sub(sender As Object, e As ControlEventArgs) WireUpHandlers(e.Control, handler)
        For Each child As Control In control.Controls
            WireUpHandlers(child, handler)
        Next
    End Sub

End Module
