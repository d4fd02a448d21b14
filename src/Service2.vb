''' <summary>
''' Button handlers read and clear the current user's Software\ELTENIA registry key; one shows
''' Lizenz, Datum and SerNum in three message boxes, the other deletes them.
''' </summary>
Public Class Service2

    ''' <summary>
    ''' Deletes Lizenz, then the whole Software\ELTENIA key of the current user, so Datum and SerNum
    ''' go as well.
    ''' </summary>
    Private Sub cmdLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoeschen.Click
        Dim regKeyAppRoot As Microsoft.Win32.RegistryKey
        Dim regSubKey As Microsoft.Win32.RegistryKey
        regKeyAppRoot = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ELTENIA", True)
        ' DeleteValue throws if Lizenz is absent, so the key tree below is then not removed.
        regKeyAppRoot.DeleteValue("Lizenz")
        regKeyAppRoot.Close()
        ' The parent key is opened writable because DeleteSubKeyTree needs write access to remove
        ' ELTENIA.
        regSubKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
        regSubKey.DeleteSubKeyTree("ELTENIA")
    End Sub

    Private Sub cmdLesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLesen.Click
        Dim RegKey As Microsoft.Win32.RegistryKey
        Dim L As Object
        RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ELTENIA", False)
        L = RegKey.GetValue("Lizenz")
        MessageBox.Show(L.ToString)
        L = RegKey.GetValue("Datum")
        MessageBox.Show(L.ToString)
        L = RegKey.GetValue("SerNum")
        MessageBox.Show(L.ToString)
    End Sub

End Class
