' Shows the license-agreement dialog. The Weiter button is enabled only while the consent box is
' ticked. Clicking it records license values and the current time under HKCU\Software\ELTENIA,
' writes one value to Lizenzdatei, and returns to Haupt01. Cancelling closes Haupt01.
Imports System.IO
Imports Microsoft.Win32
Public Class Lizenz18


    Private Sub cmdAbbrechen_Click(sender As Object, e As EventArgs) Handles cmdAbbrechen.Click
        Haupt01.Close()
    End Sub

    Private Sub cmdWeiter_Click(sender As Object, e As EventArgs) Handles cmdWeiter.Click

        Dim streamW As FileStream


        ' FileMode.Create empties an existing Lizenzdatei or creates a new one, so the file ends
        ' up holding only the single line written below.
        streamW = New FileStream(Lizenzdatei, FileMode.Create)

        Dim writer As New StreamWriter(streamW)
        Dim SoftwareKey As RegistryKey
        Dim SubKey As RegistryKey

        SoftwareKey = Registry.CurrentUser.OpenSubKey("Software", True)
        SubKey = SoftwareKey.CreateSubKey("ELTENIA")
        SubKey.SetValue("Lizenz", LizenzMerker)
        SubKey.SetValue("Datum", Date.Now)
        SubKey.SetValue("SerNum", LizenzMerker1)
        LizenzMerker = LizenzMerker1
        writer.WriteLine(LizenzMerker)
        writer.Close()
        Haupt01.Activate()
        Haupt01.Show()
        Me.Close()

    End Sub

    Private Sub chkZustimmung_CheckedChanged(sender As Object, e As EventArgs) Handles chkZustimmung.CheckedChanged
        If chkZustimmung.Checked = True Then
            cmdWeiter.Enabled = True
        Else
            cmdWeiter.Enabled = False
        End If
    End Sub
End Class
