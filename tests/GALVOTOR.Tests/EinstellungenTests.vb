Imports GALVOTOR.My.MyProject

''' <summary>
''' Covers the data settings dialog (folder choice, discarding, saving, the Auto/Hand switch) and
''' the margins dialog's save and cancel.
''' </summary>
Public Class EinstellungenTests

    <Fact>
    Sub VorgabenVerzeichnisVerwerfenSpeichernUndAutomatik()
        Dim h = Haupt()
        ' On Linux C:\ROPO-CHECK100\SWPG.ini is not a rooted path and the backslash is no
        ' separator, so this is one file with that literal name inside Ordner, the same name
        ' Starten copies the installed files to.
        Dim swpg = Path.Combine(Ordner, "C:\ROPO-CHECK100\SWPG.ini")
        Dim meldung As String = Nothing
        Ui(Sub()
               ' Everything in this answer runs inside the modal loop of the dialog opened by the
               ' menu click below, since the timer fires while that dialog waits.
               Beantworten(Of GALVOTOR.Einstellungen_Daten)(
                   Sub(e)
                       Datei(Ordner)
                       ' Answers the confirmation box that follows the folder choice and keeps its
                       ' text for the check after the UI call.
                       Programm.Meldung(DialogResult.OK, Sub(t) meldung = t)
                       e.cmdVerzSelect.PerformClick()
                       Assert.Equal(Ordner, e.Label1.Text)
                       ' Discarding empties the shown folder; the folder is then chosen again so
                       ' the save below has one.
                       e.cmdEinstDaten02.PerformClick()
                       Assert.Equal("", e.Label1.Text)
                       Datei(Ordner)
                       Programm.Meldung(DialogResult.OK)
                       e.cmdVerzSelect.PerformClick()
                       e.txtFaStraße.Text = "Waldweg 3"
                       ' Checking the box switches the main form's label and the Auto and Hand
                       ' flags at once, before anything is saved.
                       e.chkAuto.Checked = True
                       Assert.Equal("Auto", h.lblAutoHand.Text)
                       Assert.True(Auto)
                       e.chkAuto.Checked = False
                       Assert.Equal("Hand", h.lblAutoHand.Text)
                       Assert.True(Hand)
                       e.cmdEinstDaten01.PerformClick()
                   End Sub)
               h.InstalationspfadToolStripMenuItem.PerformClick()
               ' Changed after the dialog was saved and closed, so this street must not reach
               ' SWPG.ini, which keeps Waldweg 3.
               Forms.Einstellungen_Daten.txtFaStraße.Text = "Musterstraße 1"
           End Sub)
        Assert.Equal("Zugriff auf Verzeichnis: " & Ordner, meldung)
        Assert.Equal(Ordner, Verzeichnis)
        ' SWPG.ini holds five lines: the chosen folder, then four text values, of which only the
        ' street was changed here.
        Assert.Equal({Ordner, "Musterfirma GmbH", "Waldweg 3", "12345 Musterstadt", "Max Mustermann"}, File.ReadAllLines(swpg))
    End Sub

    <Fact>
    Sub DruckeinstellungenSpeichernUndAbbruch()
        Dim h = Haupt()
        Dim druck = Path.Combine(Ordner, "C:\ROPO-CHECK100\druck.ini")
        ' The file is read first and written back at the end so later tests see the installed
        ' margins.
        Dim vorher = File.ReadAllLines(druck)
        Ui(Sub()
               Beantworten(Of GALVOTOR.Raender)(Sub(r)
                                                    r.txtRandLinks.Text = "80"
                                                    r.txtPosOben.Text = "5"
                                                    r.cmdSpeichern.PerformClick()
                                                End Sub)
               h.DruckeinstellungenToolStripMenuItem.PerformClick()
           End Sub)
        ' txtRandLinks lands on the third line and txtPosOben on the sixth; the other four lines
        ' keep their installed values.
        Assert.Equal({"700", "1100", "80", "50", "540", "5"}, File.ReadAllLines(druck))
        Ui(Sub()
               Beantworten(Of GALVOTOR.Raender)(Sub(r)
                                                    r.txtRandLinks.Text = "70"
                                                    r.txtPosOben.Text = "0"
                                                    ' Button2 leaves without saving and hides the
                                                    ' dialog, so the third line stays 80.
                                                    r.Button2.PerformClick()
                                                End Sub)
               h.DruckeinstellungenToolStripMenuItem.PerformClick()
               Assert.False(Forms.Raender.Visible)
           End Sub)
        Assert.Equal("80", File.ReadAllLines(druck)(2))
        File.WriteAllLines(druck, vorher)
    End Sub

End Class
