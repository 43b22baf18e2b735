Imports Microsoft.Win32

''' <summary>
''' Writes what regasm does not: the registry keys that mark the COM class as an ActiveX control,
''' so that COM hosts offer it for their forms.
''' </summary>
Friend Module ComRegistration

    ' OLEMISC_RECOMPOSEONRESIZE, INSIDEOUT, ACTIVATEWHENVISIBLE and SETCLIENTSITEFIRST (&H20181)
    Private Const MISC_STATUS As String = "131457"

    Private Function ClassKeyName(ByVal t As Type) As String
        Return "CLSID\" & t.GUID.ToString("B")
    End Function

    Friend Sub RegisterControl(ByVal t As Type)
        Using classKey As RegistryKey = Registry.ClassesRoot.CreateSubKey(ClassKeyName(t))
            classKey.CreateSubKey("Control").Close()
            Using miscStatus As RegistryKey = classKey.CreateSubKey("MiscStatus")
                miscStatus.SetValue("", MISC_STATUS)
            End Using
        End Using
    End Sub

    Friend Sub UnregisterControl(ByVal t As Type)
        Using classKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(ClassKeyName(t), True)
            If classKey Is Nothing Then Return
            classKey.DeleteSubKey("Control", False)
            classKey.DeleteSubKey("MiscStatus", False)
            If classKey.SubKeyCount > 0 OrElse classKey.ValueCount > 0 Then Return
        End Using
        ' Nothing else (regasm's own keys) is left under the class: remove the class key too.
        Registry.ClassesRoot.DeleteSubKey(ClassKeyName(t), False)
    End Sub

End Module
