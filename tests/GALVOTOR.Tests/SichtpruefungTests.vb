Imports GALVOTOR.My.MyProject

Public Class SichtpruefungTests

    ''' <summary>
    ''' Opens the visual inspection through the main form's button and hands back the default
    ''' instance from My.Forms.
    ''' </summary>
    Private Shared Function Oeffnen(ByVal h As GALVOTOR.Haupt01) As GALVOTOR.Sichtpruefung
        h.cmdForstSicht.PerformClick()
        Return Forms.Sichtpruefung
    End Function

    ''' <summary>
    ''' Ends the form through its Beenden menu. The save question is answered with antwort and its
    ''' text is captured. A given path is passed to Datei before the click, so a Yes answer has a
    ''' target.
    ''' </summary>
    Private Shared Sub Schliessen(ByVal s As GALVOTOR.Sichtpruefung, ByVal antwort As DialogResult, Optional ByVal pfad As String = Nothing)
        Dim frage As String = Nothing
        Meldung(antwort, Sub(t) frage = t)
        If pfad IsNot Nothing Then Datei(pfad)
        s.BeendenToolStripMenuItem.PerformClick()
        ' The exact question text is asserted, including its trailing space.
        Assert.Equal("Soll die Datei gesichert werden ? ", frage)
    End Sub

    <Fact>
    Sub PruefenBewertenUndBeimSchliessenSpeichern()
        Dim h = Haupt()
        Dim pfad = Path.Combine(Ordner, "sicht.dat")
        Ui(Sub()
               h.cmdNeuePrüefung.PerformClick()
               h.txtName.Text = "Huber"
               h.txtTyp.Text = "W 60"
               Dim s = Oeffnen(h)
               Assert.Equal({"Huber", "W 60", DatumSystem}, {s.lblSpName.Text, s.lblSpTyp.Text, s.lblSpDatum.Text})
               s.opt1_01.Checked = True
               s.opt2_04.Checked = True
               ' Checking opt2_04 sets opt2_03_out to "Mangel", because the two options of one
               ' item share an output field named after the first of them.
               Assert.Equal({"in Ordnung", "Mangel"}, {opt1_01_out, opt2_03_out})

               s.tabSichtprüfung.SelectedTab = s.TabPage6
               s.lstSeil.SelectedItem = "Faserseil"
               s.lstDraht.SelectedItem = "4/3xd"
               ' Selecting list entries alone leaves Seil_out empty; only cmd6_01 takes the
               ' selection over.
               Assert.Equal("", Seil_out)
               s.cmd6_01.PerformClick()
               Assert.Equal({"Faserseil", "4/3xd", "Faserseil"}, {Seil_out, Draht_out, s.lbl6_04.Text})
               ' cmd6_02 resets only the label. Seil_out keeps the value taken over before.
               s.cmd6_02.PerformClick()
               Assert.Equal({"kein Seil / Draht gewählt", "Faserseil"}, {s.lbl6_04.Text, Seil_out})

               s.lstMangel.SelectedItem = "geringe"
               s.cmd8_01.PerformClick()
               ' opt0_01_out carries both outcomes: "Plakette zugeteilt" for opt0_01 and "keine
               ' Plakette" for opt0_02. The inspection text switches along with it.
               s.opt0_01.Checked = True
               Assert.Equal("zum Zeitpunkt der Prüfung wurden geringe Mängel festgestellt.", PruefText_out)
               Assert.Equal("Plakette zugeteilt", opt0_01_out)
               s.opt0_02.Checked = True
               Assert.Equal({"von einem weiteren Betrieb der Winde wird abgeraten.", "keine Plakette"}, {PruefText_out, opt0_01_out})

               s.txt8_01.Text = "Bremse nachgestellt"
               Schliessen(s, DialogResult.Yes, pfad)
           End Sub)
        ' The file is read after Ui returns, that is, after the form was closed with Yes and
        ' saved.
        Dim zeilen = File.ReadAllLines(pfad)
        Assert.Equal(121, zeilen.Length)
        Assert.Equal({"Huber", "in Ordnung", "", "", "Mangel"}, {zeilen(0), zeilen(11), zeilen(12), zeilen(13), zeilen(15)})
        Assert.Equal({"Faserseil", "4/3xd", "", "", "Bremse nachgestellt"}, zeilen.Skip(49).Take(5))
        Assert.Equal({"keine Plakette", "von einem weiteren Betrieb der Winde wird abgeraten.", "geringe"}, zeilen.Skip(57).Take(3))
    End Sub

    <Fact>
    Sub BemerkungBleibtNachDemSchliessen()
        Dim h = Haupt()
        Dim pfad = Path.Combine(Ordner, "bemerkung.dat")
        Ui(Sub()
               h.cmdNeuePrüefung.PerformClick()
               Dim s = Oeffnen(h)
               s.txt8_04.Text = "Haken neu verpressen"
               Schliessen(s, DialogResult.No)
               Datei(pfad)
               h.SpeichernToolStripMenuItem.PerformClick()
               s = Oeffnen(h)
               Assert.Equal("Haken neu verpressen", s.txt8_04.Text)
               Schliessen(s, DialogResult.No)
           End Sub)
        Assert.Equal("Haken neu verpressen", File.ReadAllLines(pfad)(56))
    End Sub

    <Fact>
    Sub UnzulaessigeEndverbindungErzwingtMangelUndSperrt()
        Dim h = Haupt()
        Ui(Sub()
               Dim s = Oeffnen(h)
               s.tabSichtprüfung.SelectedTab = s.TabPage7
               s.opt7_01.Checked = True
               s.lstHaken.SelectedItem = "unzulässige Endverbindung"
               s.cmd7_01.PerformClick()
               Assert.True(s.opt7_02.Checked)
               Assert.Equal("Mangel", opt7_01_out)
               Assert.False(s.GroupBox41.Enabled)
               s.lstHaken.SelectedItem = "DIN Verpressung"
               s.cmd7_01.PerformClick()
               Assert.True(s.GroupBox41.Enabled)
               Assert.False(s.opt7_02.Checked)
               Assert.Equal("DIN Verpressung", Haken_out)
               Schliessen(s, DialogResult.No)
           End Sub)
    End Sub

    <Fact>
    Sub GespeicherteErgebnisseBeimOeffnenWiederhergestellt()
        Dim h = Haupt()
        Ui(Sub()
               ' The new inspection runs first so that only the fields set below carry values into
               ' the form.
               h.cmdNeuePrüefung.PerformClick()
               opt1_03_out = "Mangel"
               opt5_27_out = "in Ordnung"
               Haken_out = "unzulässige Endverbindung"
               Seil_out = "Windenseil 10 mm, 70,1 kN"
               Mangel_out = "erhebliche"
               opt0_01_out = "Plakette zugeteilt"
               Dim s = Oeffnen(h)
               Assert.True(s.opt1_04.Checked)
               Assert.False(s.opt1_03.Checked)
               Assert.True(s.opt5_27.Checked)
               Assert.False(s.opt1_01.Checked Or s.opt1_02.Checked)
               Assert.False(s.GroupBox41.Enabled)
               Assert.True(s.opt0_01.Checked)
               Assert.Equal({"Windenseil 10 mm, 70,1 kN", "unzulässige Endverbindung", "erhebliche"}, {s.lstSeil.Text, s.lstHaken.Text, s.lstMangel.Text})
               Assert.Equal("zum Zeitpunkt der Prüfung wurden erhebliche Mängel festgestellt.", PruefText_out)
               Schliessen(s, DialogResult.No)
           End Sub)
    End Sub

End Class
