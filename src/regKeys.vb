' Records two run-state flags under the current user's registry key, storing each Boolean as the
' text "True" or "False". Each setter opens the key for writing, creates it when absent, writes
' its one value and closes the key.
Imports Microsoft.Win32
Module regKeys


    Public Sub SetKey_IsRunning(ByVal keyVal As Boolean)
        Dim sRegValue As String = IIf(keyVal, "True", "False")
        Dim regKey As RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ForeclosureUpdatePro", True)
        ' OpenSubKey returns Nothing when the key is absent, so the first call creates it and
        ' later calls open it.
        If regKey Is Nothing Then regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\ForeclosureUpdatePro")
        If Not (regKey Is Nothing) Then
            regKey.SetValue("IsRunning", sRegValue)
            regKey.Close()
        End If
    End Sub

    Public Sub SetKey_IsImporting(ByVal keyVal As Boolean)
        Dim sRegValue As String = IIf(keyVal, "True", "False")
        Dim regKey As RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ForeclosureUpdatePro", True)
        If regKey Is Nothing Then regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\ForeclosureUpdatePro")
        If Not (regKey Is Nothing) Then
            regKey.SetValue("IsImporting", sRegValue)
            regKey.Close()
        End If
    End Sub

End Module
