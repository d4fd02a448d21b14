' Main form of a pull-and-brake test program. At startup it loads the data folder, company details
' and print margins from fixed ini files, then lists the serial ports; Connect opens the chosen
' port at 19200 baud. Serial input lands in Messwert. Start runs a 333 ms timer whose Wait_Tick
' walks the test phases using the shared counters c and dd and the flag Merker, storing one
' reading per tick in Rmw and condensing them into 61 values in Rmw1 at the end. Open and Save
' move one fixed-order line record between the text boxes, the shared result strings and Rmw1.
Imports Microsoft.Win32
Imports System.IO
Imports System.Text.Encoding
Imports System.IO.Ports
Imports System.Data
Imports System.Math
Imports System.Diagnostics


Public Class Haupt01


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' FileMode.Open throws if the license file is missing, which ends this handler before any
        ' settings or ports are loaded.
        Dim LizenzFile As New FileStream(Lizenzdatei, FileMode.Open)
        Dim LizenzLesen As New StreamReader(LizenzFile)
        LizenzMerker = LizenzLesen.ReadLine()
        LizenzMerker1 = LizenzLesen.ReadLine()
        LizenzLesen.Close()

        If LizenzMerker = 2510 Then
            Lizenz18.ShowDialog()
        End If

        Dim Regkey1 As RegistryKey
        Regkey1 = Registry.CurrentUser.OpenSubKey("Software\ELTENIA", False)

        Dim strLizenz As String = CStr(Regkey1.GetValue("Lizenz"))
        Dim strDatum As String = CStr(Regkey1.GetValue("Datum"))
        Dim strSerNum As String = CStr(Regkey1.GetValue("SerNum"))

        stalblDatum.Text = Date.Today

        ' DatumSystem must be set before Vorgaben, which copies it into txtPruefDatum; NeueDatei
        ' and the save handler reuse it later.
        DatumSystem = Date.Today
        ' Vorgaben also sets Verzeichnis, which later becomes the starting folder of the open and
        ' save dialogs.
        Vorgaben()
        Druckeinstellungen()
        ComSuchen()
    End Sub

    ''' <summary>
    ''' SerialPort raises this event on a worker thread, not the form's UI thread.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            If SerialPort1.IsOpen Then
                ' Turning off the cross-thread check lets this thread set the labels directly
                ' instead of marshalling to the UI thread.
                CheckForIllegalCrossThreadCalls = False
                Dim anz_byte As Integer
                anz_byte = SerialPort1.BytesToRead
                staLabel4.Text = anz_byte
                ' ReadExisting returns all text buffered since the previous read, so Messwert
                ' holds whatever arrived in that span rather than exactly one reading; Wait_Tick
                ' compares it as a number.
                Messwert = SerialPort1.ReadExisting()
                lblDisplay.Text = Messwert
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        ' The force must be numeric because Wait_Tick multiplies txtZugkraft.Text by 125 on every
        ' tick after the stop phases.
        If Not IsNumeric(txtZugkraft.Text) Then
            MessageBox.Show("keine Zugkraft eingegeben")
            Exit Sub

        Else
            cmdStop.Enabled = True
            Wait.Enabled = True
            ' At 333 ms per tick, c grows about three times per second, which is why Wait_Tick
            ' divides c by 3 to show seconds.
            Wait.Interval = (333)
            ' With Merker False, Wait_Tick does not count until the reading reaches the start
            ' value.
            Merker = False
        End If

    End Sub

    ''' <summary>
    ''' This runs the pull-and-brake sequence, one step per tick. Ticks 1-16 pull, 17-32 stop, 33-48
    ''' pull and 49-64 stop. From tick 65 it asks for the target force and holds it.
    ''' </summary>
    Private Sub Wait_Tick(ByVal sender As System.Object, _
 ByVal e As System.EventArgs) Handles Wait.Tick


        ' i and z1 are only used for the final downsampling of the stored readings.
        Dim i As Integer
        Dim z1 As Integer

        ' While c is still 0, the pull prompt stays up until the start threshold is reached.
        If c = 0 Then
            lblAblauf.BackColor = Color.LimeGreen
            lblAblauf.Font = New Font("Arial", 36)
            lblAblauf.Text = "Z I E H E N"
        End If


        ' Counting begins once Messwert reaches Service1.txtStartWert. Merker is set True after
        ' the first counted tick, so later ticks count even if the reading drops back below the
        ' start value.
        If Messwert >= Service1.txtStartWert.Text Or Merker = True Then
            c += 1

            ' 180 ticks at 333 ms is about 60 s. Resetting c, dd and Merker here lets the next
            ' Start begin from a waiting state.
            If c >= 180 Then
                cmdStart.Enabled = True
                cmdStop.Enabled = True
                Wait.Enabled = False
                Merker = False
                dd = 0
                c = 0

                lblAblauf.BackColor = Color.LimeGreen
                lblAblauf.Font = New Font("Arial", 24)
                lblAblauf.Text = "Messung fertig"

                z1 = 0

                ' Takes every third stored reading: i from 0 to 60 reads Rmw(0), Rmw(3), …,
                ' Rmw(180). That gives 61 values, about one per second, which the save handler
                ' writes.
                For i = 0 To 60
                    Rmw1(i) = Rmw(z1)
                    z1 += 3
                Next

                ' Leaving here skips the progress-bar update, so the bar keeps the value from c =
                ' 179, which is 179/3 ≈ 59.67, shown as 60.
                Exit Sub

            Else
                ' Each counted tick stores its raw reading at index c, so indices 1 to 179 are
                ' written during a full run.
                Rmw(c) = Messwert

                ' Each phase ends with GoTo weiter, so exactly one display state applies per tick
                ' and the force checks below are skipped during the first 64 ticks.
                If c > 0 And c <= 16 Then
                    lblAblauf.BackColor = Color.LimeGreen
                    lblAblauf.Font = New Font("Arial", 36)
                    lblAblauf.Text = "Z I E H E N"
                    GoTo weiter
                End If
                If c > 16 And c <= 32 Then
                    lblAblauf.BackColor = Color.Red
                    lblAblauf.Font = New Font("Arial", 48)
                    lblAblauf.Text = "S T O P"
                    GoTo weiter
                End If
                If c > 32 And c <= 48 Then
                    lblAblauf.BackColor = Color.LimeGreen
                    lblAblauf.Font = New Font("Arial", 36)
                    lblAblauf.Text = "Z I E H E N"
                    GoTo weiter
                End If
                If c > 48 And c <= 64 Then
                    lblAblauf.BackColor = Color.Red
                    lblAblauf.Font = New Font("Arial", 48)
                    lblAblauf.Text = "S T O P"
                    GoTo weiter
                End If
                ' The target is the entered force times 125; for example, 4 gives 500. This prompt
                ' shows only while dd is still 0, that is, before any tick has reached the target.
                ' With Auto set, Chr(10) is sent on each such tick.
                If c > 64 And Messwert <= txtZugkraft.Text * 125 And dd = 0 Then
                    lblAblauf.BackColor = Color.LimeGreen
                    lblAblauf.Font = New Font("Arial", 22)
                    lblAblauf.Text = "Zugkraft auf " & txtZugkraft.Text * 125 & " erhöhen!"
                    If Auto = True Then
                        SerialPort1.Write(Chr(10))
                    End If
                    GoTo weiter
                End If

                ' Each tick at or above the target adds one to dd. The dd <= 30 test lets dd run
                ' from 1 to 31, and with Auto set, Chr(20) is sent on each of these ticks.
                If Messwert >= txtZugkraft.Text * 125 And dd <= 30 Then
                    lblAblauf.Text = "         Messung           Bremshaltekraft"
                    dd += 1
                    If Auto = True Then
                        SerialPort1.Write(Chr(20))
                    End If

                    ' This is true on the 31st tick at or above the target, about 10 s of hold.
                    ' After that, neither force branch matches, so the gold text stays until c
                    ' reaches 180. If the reading drops below target while dd is between 1 and 30,
                    ' neither branch matches and dd stops advancing.
                    If Messwert >= txtZugkraft.Text * 125 And dd >= 31 Then
                        lblAblauf.BackColor = Color.Gold
                        lblAblauf.Font = New Font("Arial", 22)
                        lblAblauf.Text = "   Prüfling entlasten!       Warten bis Messung fertig."
                    End If

                End If

weiter:

                ' Set on every counted tick except the final one, so the start threshold only
                ' gates the first count.
                Merker = True

            End If
        End If

        ' c/3 turns ticks into approximate seconds; for example, c = 90 gives 30.
        staPrgBar.Value = (c / 3)
        staLabel2.Text = staPrgBar.Value & " sek."


    End Sub


    ''' <summary>
    ''' Resetting c and dd makes the next start begin at the first pull phase with a full brake hold.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        cmdStart.Enabled = True
        cmdStop.Enabled = False
        ' Stopping the timer first ensures no further tick changes the display after it is cleared
        ' below.
        Wait.Enabled = False
        Merker = False
        staPrgBar.Value = (0)
        staLabel2.Text = 0
        lblAblauf.BackColor = Color.WhiteSmoke
        lblAblauf.Text = ""
        c = 0
        dd = 0
    End Sub

    Sub Vorgaben()
        ' SWPG.ini supplies five lines in this order: data folder, company, street, postcode and
        ' town, inspector. The folder line becomes Verzeichnis.
        Dim TextDateiEinstell As New FileStream("C:\ROPO-CHECK100\SWPG.ini", FileMode.Open)
        Dim Einstell_lesen As New StreamReader(TextDateiEinstell)
        Einstellungen_Daten.Label1.Text = Einstell_lesen.ReadLine()
        Einstellungen_Daten.txtFirma.Text = Einstell_lesen.ReadLine()
        Einstellungen_Daten.txtFaStraße.Text = Einstell_lesen.ReadLine()
        Einstellungen_Daten.txtFaPlzOrt.Text = Einstell_lesen.ReadLine()
        Einstellungen_Daten.txtFaPruefer.Text = Einstell_lesen.ReadLine()
        ' Auto mode always starts unchecked, whatever was set in the previous session.
        Einstellungen_Daten.chkAuto.Checked = False
        Verzeichnis = Einstellungen_Daten.Label1.Text
        txtSerNum.Text = ""
        txtPrüfer.Text = Einstellungen_Daten.txtFaPruefer.Text
        txtPruefDatum.Text = DatumSystem
        Einstell_lesen.Close()

    End Sub
    Sub Druckeinstellungen()
        ' druck.ini supplies six lines in this order: width, height, left margin, top margin, left
        ' position, top position. A missing file makes FileMode.Open throw.
        Dim TextDateiDruck As New FileStream("C:\ROPO-CHECK100\druck.ini", FileMode.Open)
        Dim Druck_lesen As New StreamReader(TextDateiDruck)
        Raender.txtRandBreite.Text = Druck_lesen.ReadLine()
        Raender.txtRandHoehe.Text = Druck_lesen.ReadLine()
        Raender.txtRandLinks.Text = Druck_lesen.ReadLine()
        Raender.txtRandOben.Text = Druck_lesen.ReadLine()
        Raender.txtPosLinks.Text = Druck_lesen.ReadLine()
        Raender.txtPosOben.Text = Druck_lesen.ReadLine()

        Druck_lesen.Close()
    End Sub

    ''' <summary>
    ''' Blanks the customer fields and every shared result string. The inspector and date are
    ''' restored from the settings and DatumSystem rather than left empty.
    ''' </summary>
    Sub NeueDatei()
        txtName.Text = ""
        txtVorname.Text = ""
        txtStraße.Text = ""
        txtPlzOrt.Text = ""
        txtHersteller.Text = ""
        txtTyp.Text = ""
        txtSerNum.Text = ""
        txtZugkraft.Text = ""
        txtPrüfer.Text = Einstellungen_Daten.txtFaPruefer.Text
        txtPruefDatum.Text = DatumSystem

        opt1_01_out = ""
        opt1_03_out = ""
        opt1_05_out = ""
        opt2_01_out = ""
        opt2_03_out = ""
        opt2_05_out = ""
        opt2_07_out = ""
        opt2_09_out = ""
        opt2_11_out = ""
        opt3_01_out = ""
        opt3_03_out = ""
        opt4_01_out = ""
        opt4_03_out = ""
        opt4_05_out = ""
        opt4_07_out = ""
        opt4_09_out = ""
        opt4_11_out = ""
        opt4_13_out = ""
        opt4_15_out = ""
        opt5_01_out = ""
        opt5_03_out = ""
        opt5_05_out = ""
        opt5_07_out = ""
        opt5_09_out = ""
        opt5_11_out = ""
        opt5_13_out = ""
        opt5_15_out = ""
        opt5_17_out = ""
        opt5_19_out = ""
        opt5_21_out = ""
        opt5_23_out = ""
        opt5_25_out = ""
        opt5_27_out = ""
        opt6_01_out = ""
        opt6_03_out = ""
        opt6_05_out = ""
        opt6_07_out = ""
        opt6_09_out = ""
        Seil_out = ""
        Draht_out = ""
        opt7_01_out = ""
        Haken_out = ""

        txt8_01_out = ""
        txt8_02_out = ""
        txt8_03_out = ""
        txt8_04_out = ""

        opt0_01_out = ""
        PruefText_out = ""
        Mangel_out = ""
        ' Array.Clear keeps Rmw1's length and resets each element to its default, so a save
        ' straight after writes default values for all 61 samples.
        Array.Clear(Rmw1, 0, Rmw1.Length)

    End Sub
    Private Sub NeueDateiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueDateiToolStripMenuItem.Click
        NeueDatei()
    End Sub

    Private Sub cmdNeuePruefung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNeuePrüefung.Click
        NeueDatei()
    End Sub

    Private Sub OeffnenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OeffnenToolStripMenuItem.Click

        '//////////////////////////////////////////////////////////////////// Grunddaten hinzu fügen
        Dim i As Integer

        Dim DateiPfad As String
        Dim Datei As FileStream
        Dim file As StreamReader
        Dim DialogOeffnen As New OpenFileDialog
        ' With several files selected, each is loaded into the same fields in turn, so only the
        ' last file's contents remain.
        DialogOeffnen.Multiselect = True

        DialogOeffnen.InitialDirectory = Verzeichnis
        DialogOeffnen.Filter = " ELTENIA-Datei (*.dat)|*.dat| Alle Dateien (*.*)|*.*"
        DialogOeffnen.Title = "Datei zum Öffnen auswählen"

        If DialogOeffnen.ShowDialog = Windows.Forms.DialogResult.OK Then

            For Each DateiPfad In DialogOeffnen.FileNames
                Datei = New FileStream(DateiPfad, FileMode.Open)
                file = New StreamReader(Datei)

                ' A record is 121 lines: 11 header fields, 49 result strings from opt1_01_out to
                ' Mangel_out, then 61 readings. Nothing in the file labels the fields, so this
                ' order must match the save handler line for line; moving one line shifts every
                ' later field.
                txtName.Text = file.ReadLine()
                txtVorname.Text = file.ReadLine()
                txtStraße.Text = file.ReadLine()
                txtPlzOrt.Text = file.ReadLine()
                txtHersteller.Text = file.ReadLine()
                txtTyp.Text = file.ReadLine()
                txtSerNum.Text = file.ReadLine()
                txtZugkraft.Text = file.ReadLine()
                ' The ninth line goes into DatumPruefung, while the save handler writes
                ' DatumSystem there, so it holds the date the program was started when the file
                ' was saved.
                DatumPruefung = file.ReadLine()
                txtPrüfer.Text = file.ReadLine()
                txtPruefDatum.Text = file.ReadLine()


                '//Ausgabe in den Memofeldern und Textfeldern

                opt1_01_out = file.ReadLine()
                opt1_03_out = file.ReadLine()
                opt1_05_out = file.ReadLine()
                opt2_01_out = file.ReadLine()
                opt2_03_out = file.ReadLine()
                opt2_05_out = file.ReadLine()
                opt2_07_out = file.ReadLine()
                opt2_09_out = file.ReadLine()
                opt2_11_out = file.ReadLine()
                opt3_01_out = file.ReadLine()
                opt3_03_out = file.ReadLine()
                opt4_01_out = file.ReadLine()
                opt4_03_out = file.ReadLine()
                opt4_05_out = file.ReadLine()
                opt4_07_out = file.ReadLine()
                opt4_09_out = file.ReadLine()
                opt4_11_out = file.ReadLine()
                opt4_13_out = file.ReadLine()
                opt4_15_out = file.ReadLine()
                opt5_01_out = file.ReadLine()
                opt5_03_out = file.ReadLine()
                opt5_05_out = file.ReadLine()
                opt5_07_out = file.ReadLine()
                opt5_09_out = file.ReadLine()
                opt5_11_out = file.ReadLine()
                opt5_13_out = file.ReadLine()
                opt5_15_out = file.ReadLine()
                opt5_17_out = file.ReadLine()
                opt5_19_out = file.ReadLine()
                opt5_21_out = file.ReadLine()
                opt5_23_out = file.ReadLine()
                opt5_25_out = file.ReadLine()
                opt5_27_out = file.ReadLine()
                opt6_01_out = file.ReadLine()
                opt6_03_out = file.ReadLine()
                opt6_05_out = file.ReadLine()
                opt6_07_out = file.ReadLine()
                opt6_09_out = file.ReadLine()
                Seil_out = file.ReadLine()
                Draht_out = file.ReadLine()
                opt7_01_out = file.ReadLine()
                Haken_out = file.ReadLine()

                txt8_01_out = file.ReadLine()
                txt8_02_out = file.ReadLine()
                txt8_03_out = file.ReadLine()
                txt8_04_out = file.ReadLine()

                opt0_01_out = file.ReadLine()
                PruefText_out = file.ReadLine()
                Mangel_out = file.ReadLine()


                ' If the file is shorter than a full record, ReadLine returns Nothing for each
                ' remaining line.
                For i = 0 To 60
                    Rmw1(i) = file.ReadLine()
                Next i

                ' Closing the StreamReader also closes the FileStream under it.
                file.Close()

            Next
        End If

    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click

        Dim datei_save As String
        Dim DialogSpeichern As New Windows.Forms.SaveFileDialog

        DialogSpeichern.InitialDirectory = Verzeichnis

        ' The suggested file name is the customer's last name.
        DialogSpeichern.FileName = txtName.Text
        DialogSpeichern.Filter = " ELTENIA-Datei (*.dat)|*.dat| Alle Dateien (*.*)|*.*"
        DialogSpeichern.Title = "Datei zum Speichern auswählen"

        If DialogSpeichern.ShowDialog = Windows.Forms.DialogResult.OK Then
            datei_save = DialogSpeichern.FileName
            ' FileMode.Create replaces an existing file of the same name completely.
            Dim Datei As New FileStream(datei_save, FileMode.Create)
            Dim StreamWriter As New StreamWriter(Datei)
            Dim i As Integer

            StreamWriter.WriteLine(txtName.Text)
            StreamWriter.WriteLine(txtVorname.Text)
            StreamWriter.WriteLine(txtStraße.Text)
            StreamWriter.WriteLine(txtPlzOrt.Text)
            StreamWriter.WriteLine(txtHersteller.Text)
            StreamWriter.WriteLine(txtTyp.Text)
            StreamWriter.WriteLine(txtSerNum.Text)
            StreamWriter.WriteLine(txtZugkraft.Text)
            ' The ninth line is DatumSystem, the startup date, not the test date in txtPruefDatum,
            ' which follows two lines later.
            StreamWriter.WriteLine(DatumSystem)
            StreamWriter.WriteLine(txtPrüfer.Text)
            StreamWriter.WriteLine(txtPruefDatum.Text)

            StreamWriter.WriteLine(opt1_01_out)
            StreamWriter.WriteLine(opt1_03_out)
            StreamWriter.WriteLine(opt1_05_out)
            StreamWriter.WriteLine(opt2_01_out)
            StreamWriter.WriteLine(opt2_03_out)
            StreamWriter.WriteLine(opt2_05_out)
            StreamWriter.WriteLine(opt2_07_out)
            StreamWriter.WriteLine(opt2_09_out)
            StreamWriter.WriteLine(opt2_11_out)
            StreamWriter.WriteLine(opt3_01_out)
            StreamWriter.WriteLine(opt3_03_out)
            StreamWriter.WriteLine(opt4_01_out)
            StreamWriter.WriteLine(opt4_03_out)
            StreamWriter.WriteLine(opt4_05_out)
            StreamWriter.WriteLine(opt4_07_out)
            StreamWriter.WriteLine(opt4_09_out)
            StreamWriter.WriteLine(opt4_11_out)
            StreamWriter.WriteLine(opt4_13_out)
            StreamWriter.WriteLine(opt4_15_out)
            StreamWriter.WriteLine(opt5_01_out)
            StreamWriter.WriteLine(opt5_03_out)
            StreamWriter.WriteLine(opt5_05_out)
            StreamWriter.WriteLine(opt5_07_out)
            StreamWriter.WriteLine(opt5_09_out)
            StreamWriter.WriteLine(opt5_11_out)
            StreamWriter.WriteLine(opt5_13_out)
            StreamWriter.WriteLine(opt5_15_out)
            StreamWriter.WriteLine(opt5_17_out)
            StreamWriter.WriteLine(opt5_19_out)
            StreamWriter.WriteLine(opt5_21_out)
            StreamWriter.WriteLine(opt5_23_out)
            StreamWriter.WriteLine(opt5_25_out)
            StreamWriter.WriteLine(opt5_27_out)
            StreamWriter.WriteLine(opt6_01_out)
            StreamWriter.WriteLine(opt6_03_out)
            StreamWriter.WriteLine(opt6_05_out)
            StreamWriter.WriteLine(opt6_07_out)
            StreamWriter.WriteLine(opt6_09_out)
            StreamWriter.WriteLine(Seil_out)
            StreamWriter.WriteLine(Draht_out)
            StreamWriter.WriteLine(opt7_01_out)
            StreamWriter.WriteLine(Haken_out)
            StreamWriter.WriteLine(txt8_01_out)
            StreamWriter.WriteLine(txt8_02_out)
            StreamWriter.WriteLine(txt8_03_out)
            StreamWriter.WriteLine(txt8_04_out)
            StreamWriter.WriteLine(opt0_01_out)
            StreamWriter.WriteLine(PruefText_out)
            StreamWriter.WriteLine(Mangel_out)

            ' Writes the 61 condensed readings that Wait_Tick fills at the end of a run or the
            ' open handler loads.
            For i = 0 To 60
                StreamWriter.WriteLine(Rmw1(i))
            Next i

            ' Close flushes the writer's buffer and closes the FileStream; without it, the last
            ' lines may never reach the file.
            StreamWriter.Close()

        End If

    End Sub

    ''' <summary>
    ''' The port is closed before the form closes, and the connection controls are reset first.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem1.Click
        Button_Connect.Enabled = True
        Button_Disconnect.Enabled = False
        ComboBox_Comport.Enabled = True
        SerialPort1.Close()

        Me.Close()

    End Sub

    Private Sub cmdForstSicht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForstSicht.Click
        Sichtpruefung.Show()
    End Sub

    Private Sub cmdForstZug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForstZug.Click
        Druck_Zugpruef.Show()
    End Sub

    Private Sub InstalationspfadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstalationspfadToolStripMenuItem.Click
        Einstellungen_Daten.ShowDialog()
    End Sub

    Private Sub DruckeinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckeinstellungenToolStripMenuItem.Click
        Raender.ShowDialog()
    End Sub

    Private Sub UserModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserModeToolStripMenuItem.Click
        Passwortabfrage.ShowDialog()
    End Sub
    Private Sub KalModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KalModeToolStripMenuItem.Click
        ' User mode and calibration mode both open the same Passwortabfrage dialog.
        Passwortabfrage.ShowDialog()
    End Sub

    Private Sub BedienungsanleitungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BedienungsanleitungToolStripMenuItem.Click
        ' Process.Start with a document path opens the file in the viewer registered for PDF; this
        ' and the two other documents sit at fixed paths.
        Process.Start("C:\ROPO-CHECK100\Dokumente\Betriebsanleitung_03.2015.pdf")

    End Sub

    Private Sub ServiceadresseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceadresseToolStripMenuItem.Click
        Serviceadresse.ShowDialog()
    End Sub

    Private Sub VersionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem1.Click
        Systeminformationen.ShowDialog()
    End Sub

    Private Sub DGUV54ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGUV54ToolStripMenuItem.Click
        Process.Start("C:\ROPO-CHECK100\Dokumente\DGUV_V54.pdf")
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Process.Start("C:\ROPO-CHECK100\Dokumente\BA_SWPG_1018_DE.pdf")
    End Sub

    Sub ComSuchen()

        'Definieren
        Dim str As String
        Dim strAvailablePorts() As String

        'COMPorts abrufen - alle COMs werden in ein Array (Feld) gespeichert
        strAvailablePorts = System.IO.Ports.SerialPort.GetPortNames

        'Auf Bestehende COMPorts überprüfen
        ComboBox_Comport.Items.Clear()


        'Array Einträge einfügen
        For Each str In strAvailablePorts
            ComboBox_Comport.Items.Add(str)
        Next


        'Buttons für Die Verbindung freigeben/sperren:
        Button_Disconnect.Enabled = False
        ' Connect stays disabled until a port is picked; the combo box handler enables it.
        Button_Connect.Enabled = False

    End Sub

    Private Sub ComboBox_Comport_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Comport.SelectedIndexChanged
        ' Connect is enabled only when the selected entry is a non-empty port name.
        If ComboBox_Comport.SelectedItem <> "" Then Button_Connect.Enabled = True
    End Sub
    Private Sub Button_Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Connect.Click
        Try

            'Steuerelement Eingabe freigeben/sperren:
            Button_Connect.Enabled = False
            Button_Disconnect.Enabled = True
            ComboBox_Comport.Enabled = False

            'COM Port mit Baudrate konfigurieren
            SerialPort1.PortName = ComboBox_Comport.Text
            ' Only the port name and baud rate are set; all other line settings keep the
            ' SerialPort defaults.
            SerialPort1.BaudRate = 19200
            SerialPort1.Open()
            TypNum = 2510
            If TypNum Like 2510 Then
                lblRsStatus.Text = "Ok"
            Else
                Dim LizenzFile As New FileStream("C:\ROPO-CHECK100\Lizenz.ini", FileMode.Create)
                Dim LizenzSchreiben As New StreamWriter(LizenzFile)
                LizenzMerker = LizenzMerker1
                LizenzSchreiben.WriteLine(LizenzMerker)
                LizenzSchreiben.Close()
                lblRsStatus.Text = "0"
                MessageBox.Show("Typnummer nicht identisch mit Gerätenummer !" & vbCrLf & "Kundendienst benachrichtigen." & vbCrLf & "Mit Ok beenden.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)


                Me.Close()
            End If

        Catch ex As Exception
            ' The full exception text, including the stack trace, goes into the message box.
            MessageBox.Show("Achtung die Schnittstelle konnte nicht geöffnet werden! " & ex.ToString(), "Ausnahmefehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Button_Connect.Enabled = True
            Button_Disconnect.Enabled = False
            ComboBox_Comport.Enabled = True

        End Try
    End Sub

    Private Sub Button_Disconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Disconnect.Click
        ' The timer is stopped before the port closes, so Wait_Tick does not write to a closed
        ' port in Auto mode. Unlike cmdStop_Click, this leaves c and dd unchanged, so a later
        ' Start resumes counting from the current tick once the start value is reached.
        Wait.Enabled = False
        Button_Connect.Enabled = True
        Button_Disconnect.Enabled = False
        ComboBox_Comport.Enabled = True

        cmdStop.Enabled = True
        Merker = False
        lblAblauf.BackColor = Color.WhiteSmoke
        lblAblauf.Text = ""
        lblRsStatus.Text = "0"

        SerialPort1.Close()

    End Sub

End Class
