' Asks the user where to save, then writes one inspection record as a plain text file with one
' value per line. It writes the customer and device fields from the text boxes on Haupt01, then
' the system date, the inspector and the inspection date, then the result strings and the 61 Rmw1
' measurement values from Variablen1. The file has no field names or separators, so its layout is
' defined only by the order of the writes. Any code that reads the file back must follow the same
' order.
Imports System.IO
Imports System.IO.Ports
Imports Microsoft
Partial Public Class Sichtpruefung

    Private Sub Speichern()

        Dim Datei As String
        Dim savefile As New System.Windows.Forms.SaveFileDialog()
        Dim i As Integer = 0
        '-----------------------------------------------------------------------
        savefile.InitialDirectory = Verzeichnis
        ' The suggested file name is taken from the txtName text, and the dialog opens in
        ' Verzeichnis.
        savefile.FileName = Haupt01.txtName.Text
        savefile.Filter = " ELTENIA-Datei (*.dat)|*.dat| Alle Dateien (*.*)|*.*"
        savefile.Title = "Datei zum Speichern auswählen"

        ' Cancelling or closing the dialog returns before any stream is opened, so an existing
        ' file is left untouched.
        If savefile.ShowDialog() = DialogResult.OK Then
            Datei = savefile.FileName
        Else
            Exit Sub
        End If

        ' FileMode.Create makes a new file or cuts an existing one to zero length, so the chosen
        ' file is fully replaced.
        Dim fs As FileStream = New FileStream(Datei, FileMode.Create)
        Dim sw As StreamWriter = New StreamWriter(fs)

        ' Each line here holds one field, and a Nothing string comes out as an empty line. Because
        ' position is the only thing that identifies a field, adding, removing or reordering any
        ' write shifts every value after it.
        sw.WriteLine(Haupt01.txtName.Text)
        sw.WriteLine(Haupt01.txtVorname.Text)
        sw.WriteLine(Haupt01.txtStraße.Text)
        sw.WriteLine(Haupt01.txtPlzOrt.Text)
        sw.WriteLine(Haupt01.txtHersteller.Text)
        sw.WriteLine(Haupt01.txtTyp.Text)
        sw.WriteLine(Haupt01.txtSerNum.Text)
        sw.WriteLine(Haupt01.txtZugkraft.Text)

        sw.WriteLine(DatumSystem)

        sw.WriteLine(Haupt01.txtPrüfer.Text)
        sw.WriteLine(Haupt01.txtPruefDatum.Text)

        sw.WriteLine(opt1_01_out)
        sw.WriteLine(opt1_03_out)
        sw.WriteLine(opt1_05_out)

        sw.WriteLine(opt2_01_out)
        sw.WriteLine(opt2_03_out)
        sw.WriteLine(opt2_05_out)
        sw.WriteLine(opt2_07_out)
        sw.WriteLine(opt2_09_out)
        sw.WriteLine(opt2_11_out)

        sw.WriteLine(opt3_01_out)
        sw.WriteLine(opt3_03_out)

        sw.WriteLine(opt4_01_out)
        sw.WriteLine(opt4_03_out)
        sw.WriteLine(opt4_05_out)
        sw.WriteLine(opt4_07_out)
        sw.WriteLine(opt4_09_out)
        sw.WriteLine(opt4_11_out)
        sw.WriteLine(opt4_13_out)
        sw.WriteLine(opt4_15_out)

        sw.WriteLine(opt5_01_out)
        sw.WriteLine(opt5_03_out)
        sw.WriteLine(opt5_05_out)
        sw.WriteLine(opt5_07_out)
        sw.WriteLine(opt5_09_out)
        sw.WriteLine(opt5_11_out)
        sw.WriteLine(opt5_13_out)
        sw.WriteLine(opt5_15_out)
        sw.WriteLine(opt5_17_out)
        sw.WriteLine(opt5_19_out)
        sw.WriteLine(opt5_21_out)
        sw.WriteLine(opt5_23_out)
        sw.WriteLine(opt5_25_out)
        sw.WriteLine(opt5_27_out)

        sw.WriteLine(opt6_01_out)
        sw.WriteLine(opt6_03_out)
        sw.WriteLine(opt6_05_out)
        sw.WriteLine(opt6_07_out)
        sw.WriteLine(opt6_09_out)

        sw.WriteLine(Seil_out)
        sw.WriteLine(Draht_out)

        sw.WriteLine(opt7_01_out)
        sw.WriteLine(Haken_out)

        sw.WriteLine(txt8_01_out)
        sw.WriteLine(txt8_02_out)
        sw.WriteLine(txt8_03_out)
        sw.WriteLine(txt8_04_out)

        sw.WriteLine(opt0_01_out)
        sw.WriteLine(PruefText_out)
        sw.WriteLine(Mangel_out)

        ' The range 0 To 60 is inclusive, which makes 61 values. That matches the upper bound of
        ' 60 in the Rmw1 declaration, so the file always ends with exactly 61 integer lines.
        For i = 0 To 60
            sw.WriteLine(Rmw1(i))
        Next

        ' Closing the writer flushes its buffer and also closes the underlying FileStream, so the
        ' last lines reach the file.
        sw.Close()

    End Sub

End Class
