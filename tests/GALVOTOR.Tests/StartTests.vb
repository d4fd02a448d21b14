Imports GALVOTOR.My.MyProject
Imports Microsoft.Win32

Public Class StartTests

    <Fact>
    Sub ErsterStartZeigtLizenzUndUebernimmtVorgaben()
        Dim h = Haupt()
        Assert.True(LizenzGezeigt)
        Assert.False(WeiterVorZustimmung)
        Using key = Registry.CurrentUser.OpenSubKey("Software\ELTENIA")
            Assert.Equal("2510", key.GetValue("Lizenz"))
            Assert.Equal("100018", key.GetValue("SerNum"))
            Assert.NotNull(key.GetValue("Datum"))
        End Using
        ' Path.Combine returns a rooted second argument unchanged, so Ordner has no effect here
        ' and the rooted path is read.
        Assert.Equal("100018", File.ReadAllText(Path.Combine(Ordner, "C:\ROPO-CHECK100\Lizenz.ini")).Trim())
        Ui(Sub()
               Assert.Equal("Max Mustermann", h.txtPrüfer.Text)
               Assert.Equal(CStr(Date.Today), h.txtPruefDatum.Text)
               Assert.Equal("Musterfirma GmbH", Forms.Einstellungen_Daten.txtFirma.Text)
               Assert.Equal({"700", "1100", "70", "50", "540", "0"},
                            {Forms.Raender.txtRandBreite.Text, Forms.Raender.txtRandHoehe.Text, Forms.Raender.txtRandLinks.Text,
                             Forms.Raender.txtRandOben.Text, Forms.Raender.txtPosLinks.Text, Forms.Raender.txtPosOben.Text})
           End Sub)
    End Sub

    <Fact>
    Sub NeuePruefungLeertKundeGeraetUndSichtpruefung()
        Dim h = Haupt()
        Ui(Sub()
               h.txtName.Text = "Huber"
               h.txtTyp.Text = "W 60"
               h.txtZugkraft.Text = "4"
               h.txtPrüfer.Text = "Anderer"
               opt1_01_out = "Mangel"
               Haken_out = "Flämisches Auge"
               Mangel_out = "geringe"
               ' The remark is typed into the form's text box, yet txt8_01_out must be empty
               ' afterwards, so the reset also covers this field.
               Forms.Sichtpruefung.txt8_01.Text = "Bemerkung"
               h.cmdNeuePrüefung.PerformClick()
               Assert.Equal("", h.txtName.Text & h.txtTyp.Text & h.txtZugkraft.Text)
               Assert.Equal("Max Mustermann", h.txtPrüfer.Text)
               Assert.Equal("", opt1_01_out & Haken_out & Mangel_out & txt8_01_out)
           End Sub)
    End Sub

End Class
