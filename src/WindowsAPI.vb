''' <summary>
''' Start-up entries under HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run.
''' </summary>
Public Class WindowsAPI
    Private Const RunKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    Public Shared Sub AddStartupItem(ByVal name As String, ByVal path As String)
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RunKey)
            key.SetValue(name, path)
        End Using
    End Sub

    ''' <summary>
    ''' Runs at every start while the box is unchecked, so a missing value is no error.
    ''' </summary>
    Public Shared Sub RemoveStartupItem(ByVal name As String)
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RunKey)
            key.DeleteValue(name, False)
        End Using
    End Sub
End Class
