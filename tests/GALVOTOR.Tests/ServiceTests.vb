Imports GALVOTOR.My.MyProject
Imports Microsoft.Win32

Public Class ServiceTests

    ''' <summary>
    ''' Queues an answer for the next password dialog, which types the given input and clicks OK.
    ''' Callers call it before the click that opens the dialog.
    ''' </summary>
    Private Shared Sub Passwort(ByVal eingabe As String)
        Beantworten(Of GALVOTOR.Passwortabfrage)(Sub(p)
                                                     p.txtEingabe.Text = eingabe
                                                     p.cmdOk.PerformClick()
                                                 End Sub)
    End Sub

    <Fact>
    Sub UserModeOeffnetService1MitStartwert()
        Dim h = Haupt()
        Ui(Sub()
               Dim startwert As String = Nothing
               ' Both answers are queued before the menu click, in the order the two dialogs come
               ' up: password first, then Service1.
               Passwort("906090")
               Beantworten(Of GALVOTOR.Service1)(Sub(s)
                                                     ' The start value is copied out inside the handler,
                                                     ' because it can only be read while Service1 is
                                                     ' open.
                                                     startwert = s.txtStartWert.Text
                                                     s.cmdVerwerfen.PerformClick()
                                                 End Sub)
               h.UserModeToolStripMenuItem.PerformClick()
               Assert.Equal("500", startwert)
               ' After a correct password, the password dialog must no longer be visible.
               Assert.False(Forms.Passwortabfrage.Visible)

               ' The second round types this stored value instead of the first password, and the
               ' flow must still reach Service1.
               GALVOTOR.My.Settings("PasswortService1") = "112233"
               startwert = Nothing
               Passwort("112233")
               Beantworten(Of GALVOTOR.Service1)(Sub(s)
                                                     startwert = s.txtStartWert.Text
                                                     s.cmdVerwerfen.PerformClick()
                                                 End Sub)
               h.UserModeToolStripMenuItem.PerformClick()
               ' Reload drops the in-memory settings change before the assertion runs, so a failed
               ' assertion still leaves the setting as it was loaded.
               GALVOTOR.My.Settings.Reload()
               Assert.Equal("500", startwert)
           End Sub)
    End Sub

    <Fact>
    Sub FalschesPasswortMeldetUndLeert()
        Dim h = Haupt()
        Ui(Sub()
               ' The assertions sit inside the handler because the message and the emptied input
               ' can only be observed while the dialog is still open, before Abbrechen ends it.
               Beantworten(Of GALVOTOR.Passwortabfrage)(Sub(p)
                                                            p.txtEingabe.Text = "906091"
                                                            p.cmdOk.PerformClick()
                                                            Assert.Equal("Passwort falsch.", p.lblMeldung.Text)
                                                            Assert.Equal("", p.txtEingabe.Text)
                                                            p.cmdNochmal.PerformClick()
                                                            Assert.Equal("", p.lblMeldung.Text)
                                                            p.cmdAbbrechen.PerformClick()
                                                        End Sub)
               h.KalModeToolStripMenuItem.PerformClick()
               Assert.False(Forms.Passwortabfrage.Visible)
           End Sub)
    End Sub

    <Fact>
    Sub Service2LiestUndLoeschtDenLizenzschluessel()
        Dim h = Haupt()
        Dim texte As New List(Of String)
        ' weiter starts as Nothing so that the lambda assigned to it can call itself.
        Dim weiter As Action = Nothing
        ' Each answered message re-registers the handler until three texts are collected. This
        ' gives one answer per message, and texte ends up in the order the messages appear.
        weiter = Sub() Meldung(DialogResult.OK, Sub(t)
                                                    texte.Add(t)
                                                    If texte.Count < 3 Then weiter()
                                                End Sub)
        Ui(Sub()
               Passwort("261160")
               Beantworten(Of GALVOTOR.Service2)(Sub(s)
                                                     ' The message chain is armed before Lesen is
                                                     ' clicked, so every text shown by the read is
                                                     ' captured.
                                                     weiter()
                                                     s.cmdLesen.PerformClick()
                                                     s.cmdLoeschen.PerformClick()
                                                     s.Close()
                                                 End Sub)
               h.KalModeToolStripMenuItem.PerformClick()
           End Sub)
        Assert.Equal("2510", texte(0))
        Assert.Equal("100018", texte(2))
        ' Only the middle text varies, so it is checked by parsing it as a date rather than
        ' comparing it to a literal.
        Assert.True(Date.TryParse(texte(1), Nothing))
        ' After Loeschen the key must be gone entirely, not just emptied.
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\ELTENIA"))
        ' Rewrites the key with the three values just read, so the registry is left as the test
        ' found it.
        Using key = Registry.CurrentUser.CreateSubKey("Software\ELTENIA")
            key.SetValue("Lizenz", texte(0))
            key.SetValue("Datum", texte(1))
            key.SetValue("SerNum", texte(2))
        End Using
    End Sub

    <Fact>
    Sub ServiceadresseUndSysteminformationen()
        Dim h = Haupt()
        Ui(Sub()
               Dim adresse As String = Nothing
               Beantworten(Of GALVOTOR.Serviceadresse)(Sub(s)
                                                           adresse = s.Label1.Text
                                                           s.Close()
                                                       End Sub)
               h.ServiceadresseToolStripMenuItem.PerformClick()
               Assert.False(String.IsNullOrEmpty(adresse))

               Dim zeilen As New List(Of String)
               Beantworten(Of GALVOTOR.Systeminformationen)(Sub(s)
                                                                For Each zeile As DataGridViewRow In s.DGVSysteminformationen.Rows
                                                                    ' The DataGridView placeholder row for new entries
                                                                    ' is skipped. Each real row is flattened to
                                                                    ' "name=value" so the names can be compared by
                                                                    ' splitting at '='.
                                                                    If Not zeile.IsNewRow Then zeilen.Add(zeile.Cells(0).Value & "=" & zeile.Cells(1).Value)
                                                                Next
                                                                s.Close()
                                                            End Sub)
               h.VersionToolStripMenuItem1.PerformClick()
               Assert.Equal({"User", "Betriebssystem", "Plattform", "Version", "Hauptspeicher", "davon verfügbar", "Bildschirmauflösung", "Bits pro Pixel"},
                            zeilen.Select(Function(z) z.Split("="c)(0)))
               ' Index 6 is the resolution row in the order checked above. For a 1920 by 1080
               ' primary screen the expected text is "Bildschirmauflösung=1920 x 1080".
               Assert.Equal("Bildschirmauflösung=" & Screen.PrimaryScreen.Bounds.Width & " x " & Screen.PrimaryScreen.Bounds.Height, zeilen(6))
           End Sub)
    End Sub

End Class
