Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

''' <summary>Jobs 11 to 13: what a COM host sees of the control, its focus, and its registration.</summary>
Public Class ComHostTests
    Inherits HostedTest

    ''' <summary>
    ''' WM_PARENTNOTIFY carries the child's event in wParam; with WM_LBUTTONDOWN it tells the
    ''' control that one of its child windows was clicked.
    ''' </summary>
    Private Const WM_SETFOCUS As Integer = 7
    Private Const WM_PARENTNOTIFY As Integer = 528
    Private Const WM_LBUTTONDOWN As Integer = &H201

    Private ReadOnly Raised As New List(Of String)

    ''' <summary>
    ''' WndProc is protected, so reflection delivers the message as if the window had received it;
    ''' lParam stays zero.
    ''' </summary>
    Private Sub SendMessage(ByVal msg As Integer, Optional ByVal wParam As Integer = 0)
        Dim wndProc = GetType(InteropVideoToolstrip).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        wndProc.Invoke(Toolstrip, {Message.Create(Toolstrip.Handle, msg, New IntPtr(wParam), IntPtr.Zero)})
    End Sub

    <Fact>
    Public Sub ClicksOnTheControlAreReportedToComHosts()
        AddHandler Toolstrip.Click, Sub() Raised.Add("Click")
        AddHandler Toolstrip.DblClick, Sub() Raised.Add("DblClick")
        Raise(Toolstrip, "OnClick", EventArgs.Empty)
        Raise(Toolstrip, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal({"Click", "DblClick"}, Raised)
    End Sub

    <Fact>
    Public Sub FocusMessagesRaiseEnterAndDestroyDisposes()
        Dim outside As New TextBox
        Form.Controls.Add(outside)
        AddHandler Toolstrip.Enter, Sub() Raised.Add("Enter")
        ' Of these three messages (a child click, a child click after focus went to an outside
        ' TextBox, and a focus message), exactly two may raise Enter.
        SendMessage(WM_PARENTNOTIFY, WM_LBUTTONDOWN)
        outside.Focus()
        SendMessage(WM_PARENTNOTIFY, WM_LBUTTONDOWN)
        SendMessage(WM_SETFOCUS)
        Assert.Equal({"Enter", "Enter"}, Raised)

        ' Changing ShowInTaskbar on a shown form recreates its window and its children's; the
        ' control must survive that, yet destroying its own handle must dispose it.
        Form.ShowInTaskbar = False
        Application.DoEvents()
        Assert.False(Toolstrip.IsDisposed)
        GetType(Control).GetMethod("DestroyHandle", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Toolstrip, Nothing)
        Application.DoEvents()
        Assert.True(Toolstrip.IsDisposed)
    End Sub

    <Fact>
    Public Sub LosingFocusToTheOutsideRaisesLeaveAndValidationButNotInside()
        Dim cancel As Boolean
        AddHandler Toolstrip.Leave, Sub() Raised.Add("Leave")
        AddHandler Toolstrip.Validating, Sub(sender, e)
                                             Raised.Add("Validating")
                                             e.Cancel = cancel
                                         End Sub
        AddHandler Toolstrip.Validated, Sub() Raised.Add("Validated")
        Dim outside As New TextBox, panel As New Panel, inner As New TextBox, other As New TextBox
        Form.Controls.Add(outside)
        outside.Focus()
        Application.DoEvents()
        Raised.Clear()
        cancel = True
        Raise(Toolstrip, "OnLostFocus", EventArgs.Empty)
        Assert.Equal({"Leave", "Validating"}, Raised)
        cancel = False
        ' panel and other join after the handlers were wired, and inner joins panel only
        ' afterwards: the nested late addition that WireUpHandlers follows through ControlAdded.
        Toolstrip.Controls.Add(panel)
        Toolstrip.Controls.Add(other)
        panel.Controls.Add(inner)

        ' Focus moving between two children stays inside the control, so nothing may be raised.
        other.Focus()
        Application.DoEvents()
        Raised.Clear()
        Raise(inner, "OnLostFocus", EventArgs.Empty)
        Assert.Empty(Raised)

        outside.Focus()
        Application.DoEvents()
        Raised.Clear()
        ' With focus outside, a child's loss and the control's own loss each run the full
        ' sequence; the second is not suppressed.
        Raise(inner, "OnLostFocus", EventArgs.Empty)
        Raise(Toolstrip, "OnLostFocus", EventArgs.Empty)
        Assert.Equal({"Leave", "Validating", "Validated", "Leave", "Validating", "Validated"}, Raised)
    End Sub

    <Fact>
    Public Sub RegasmsCallsRegisterAndUnregisterTheControlKeys()
        Dim type = GetType(InteropVideoToolstrip)
        ' Single finds the one static non-public method carrying the attribute, and throws if
        ' there is none or more than one.
        Dim marked = Function(attribute As Type) type.GetMethods(BindingFlags.Static Or BindingFlags.NonPublic).Single(Function(method) method.IsDefined(attribute, False))
        Dim classKey = "CLSID\{" & InteropVideoToolstrip.ClassId & "}"

        marked(GetType(ComRegisterFunctionAttribute)).Invoke(Nothing, {type})
        Using key = Registry.ClassesRoot.OpenSubKey(classKey)
            ' Registry key names are case-insensitive and GetSubKeyNames returns them as stored,
            ' so the names are compared in lower case.
            Assert.Contains("control", key.GetSubKeyNames().Select(Function(name) name.ToLowerInvariant()))
            Assert.Equal("131457", key.OpenSubKey("MiscStatus").GetValue(""))
        End Using

        marked(GetType(ComUnregisterFunctionAttribute)).Invoke(Nothing, {type})
        ' With Control and MiscStatus gone and nothing else left, UnregisterControl deletes the
        ' class key itself.
        Assert.Null(Registry.ClassesRoot.OpenSubKey(classKey))
    End Sub

End Class
