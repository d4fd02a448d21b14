' Writes the six margin and position text box values to a fixed settings file, one per line, and
' then closes the form.
Imports System.IO

Public Class Raender

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Fenster schliessen
        Me.Close()
    End Sub

    Private Sub cmdSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpeichern.Click
        ' FileMode.Create empties any existing file; if the folder is missing this throws and
        ' nothing is saved.
        Dim fs As New System.IO.FileStream("C:\ROPO-CHECK100\druck.ini", IO.FileMode.Create)
        Dim objStreamWriter As New StreamWriter(fs)
        ' Values are written unchecked, in this fixed order.
        objStreamWriter.WriteLine(txtRandBreite.Text)
        objStreamWriter.WriteLine(txtRandHoehe.Text)
        objStreamWriter.WriteLine(txtRandLinks.Text)
        objStreamWriter.WriteLine(txtRandOben.Text)
        objStreamWriter.WriteLine(txtPosLinks.Text)
        objStreamWriter.WriteLine(txtPosOben.Text)
        objStreamWriter.Close()
        Me.Close()
    End Sub
End Class
