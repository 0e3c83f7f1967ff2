' Stand-in for the Windows host: Windows always holds these registry values, which Verification
' reads at start-up. Mono keeps its own registry, where they are missing, so this program writes
' plain machine values there once. Values already present are left as they are.
Imports Microsoft.Win32

Module WindowsRegistry

    Sub Main()
        Dim windows As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion"
        Dim windowsNT As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion"
        Dim productId As String = "00000-00000-00000-AA000"
        SetIfMissing(windows, "ProductId", productId)
        SetIfMissing(windowsNT, "ProductId", productId)
        SetIfMissing(windowsNT, "RegisteredOwner", Environment.UserName)
        SetIfMissing(windowsNT, "RegisteredOrganization", Environment.MachineName)
    End Sub

    Private Sub SetIfMissing(ByVal key As String, ByVal name As String, ByVal value As String)
        If Registry.GetValue(key, name, Nothing) Is Nothing Then
            Registry.SetValue(key, name, value)
        End If
    End Sub
End Module
