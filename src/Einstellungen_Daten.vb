' Lets the user choose a directory, shown in Label1, and saves it with four text fields to a fixed
' ini file before closing the form. Label1 carries the path from the folder picker, through the
' clear button, to the save. A checkbox switches between automatic and manual mode, updating
' Haupt01's label and two opposite flags in Variablen1.
Imports System.IO

Public Class Einstellungen_Daten

    Private Sub cmdVerzSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerzSelect.Click

        Dim folderOpen As FolderBrowserDialog = New FolderBrowserDialog

        folderOpen.RootFolder = Environment.SpecialFolder.Desktop
        folderOpen.ShowNewFolderButton = False
        folderOpen.Description = "Verzeichnis auswählen"

        ' Only OK copies the chosen path into Label1, so cancelling keeps the earlier value.
        If folderOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MessageBox.Show("Zugriff auf Verzeichnis: " & folderOpen.SelectedPath)
            Label1.Text = folderOpen.SelectedPath
        Else
            MessageBox.Show("Abbruch")
        End If

    End Sub

    Private Sub cmdEinstDaten02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEinstDaten02.Click

        Label1.Text = ""

    End Sub

    Private Sub cmdEinstDaten01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEinstDaten01.Click

        Variablen1.Verzeichnis = Label1.Text

        ' FileMode.Create replaces an existing file, and the five values are written one per line
        ' in this fixed order.
        Dim fs As New FileStream("C:\ROPO-CHECK100\SWPG.ini", FileMode.Create)
        Dim sw As New StreamWriter(fs)

        sw.WriteLine(Variablen1.Verzeichnis)
        sw.WriteLine(txtFirma.Text)
        sw.WriteLine(txtFaStraße.Text)
        sw.WriteLine(txtFaPlzOrt.Text)
        sw.WriteLine(txtFaPruefer.Text)

        sw.Close()
        Me.Close()

    End Sub

    Private Sub chkAuto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAuto.CheckedChanged

        ' Auto and Hand are always set opposite, so exactly one is True after each change.
        If chkAuto.Checked Then
            Haupt01.lblAutoHand.Text = "Auto"
            Variablen1.Auto = True
            Variablen1.Hand = False
        Else
            Haupt01.lblAutoHand.Text = "Hand"
            Variablen1.Auto = False
            Variablen1.Hand = True
        End If

    End Sub

End Class
