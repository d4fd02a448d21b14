Imports GALVOTOR.My.MyProject

''' <summary>
''' Saves an inspection through the main form's menu and opens it again, checks how a file with too
''' few lines is read, and checks that Beenden closes the port and the window.
''' </summary>
Public Class DateiTests

    <Fact>
    Sub SpeichernUndOeffnenUeberDasMenue()
        Dim h = Haupt()
        Dim pfad = Path.Combine(Ordner, "Huber.dat")
        Ui(Sub()
               h.cmdNeuePrüefung.PerformClick()
               h.txtName.Text = "Huber"
               h.txtHersteller.Text = "Pfanzelt"
               h.txtZugkraft.Text = "4"
               h.txtPruefDatum.Text = "01.12.2026"
               opt1_01_out = "in Ordnung"
               Haken_out = "Flämisches Auge"
               Forms.Sichtpruefung.txt8_02.Text = "Seil ersetzt"
               Mangel_out = "keine"
               For i = 0 To 60
                   Rmw1(i) = 7 * i
               Next
               ' Registered before the click so the modal save dialog that then opens gets pfad
               ' and confirms it.
               Datei(pfad)
               h.SpeichernToolStripMenuItem.PerformClick()
           End Sub)
        Dim zeilen = File.ReadAllLines(pfad)
        ' 121 lines: indices 0 to 59 hold the form's fields and 60 to 120 the samples Rmw1(0) to
        ' Rmw1(60), so indices 60 and 61 read 0 and 7 and the last line is 7 × 60 = 420.
        Assert.Equal(121, zeilen.Length)
        ' The ninth line holds DatumSystem rather than the typed test date, which is the eleventh;
        ' after opening, DatumPruefung comes back as DatumSystem.
        Assert.Equal({"Huber", "", "", "", "Pfanzelt", "", "", "4", DatumSystem, "Max Mustermann", "01.12.2026", "in Ordnung"}, zeilen.Take(12))
        Assert.Equal({"Flämisches Auge", "", "Seil ersetzt", "", "", "", "", "keine", "0", "7"}, zeilen.Skip(52).Take(10))
        Assert.Equal("420", zeilen(120))

        Ui(Sub()
               h.cmdNeuePrüefung.PerformClick()
               ' Clearing the samples first shows that the values checked below come from the
               ' file.
               Array.Clear(Rmw1, 0, 61)
               Datei(pfad)
               h.OeffnenToolStripMenuItem.PerformClick()
               Assert.Equal({"Huber", "Pfanzelt", "4", "01.12.2026"}, {h.txtName.Text, h.txtHersteller.Text, h.txtZugkraft.Text, h.txtPruefDatum.Text})
               Assert.Equal(DatumSystem, DatumPruefung)
               Assert.Equal({"in Ordnung", "Flämisches Auge", "Seil ersetzt", "keine"}, {opt1_01_out, Haken_out, txt8_02_out, Mangel_out})
               Assert.Equal(420, Rmw1(60))
               Assert.Equal(7, Rmw1(1))
           End Sub)
    End Sub

    <Fact>
    Sub KurzeDateiLaesstDenRestLeer()
        Dim h = Haupt()
        Dim pfad = Path.Combine(Ordner, "kurz.dat")
        ' A file of only three lines: after opening, the fields it lacks are emptied, opt1_01_out
        ' and DatumPruefung become Nothing and Rmw1(5) drops from 99 to 0, instead of keeping what
        ' was set before.
        File.WriteAllLines(pfad, {"Maier", "Anna", "Weg 2"})
        Ui(Sub()
               opt1_01_out = "Mangel"
               Rmw1(5) = 99
               Datei(pfad)
               h.OeffnenToolStripMenuItem.PerformClick()
               Assert.Equal({"Maier", "Anna", "Weg 2", "", ""}, {h.txtName.Text, h.txtVorname.Text, h.txtStraße.Text, h.txtPlzOrt.Text, h.txtPrüfer.Text})
               Assert.Null(opt1_01_out)
               Assert.Null(DatumPruefung)
               Assert.Equal(0, Rmw1(5))
           End Sub)
    End Sub

    <Fact>
    Sub BeendenSchliesstSchnittstelleUndFenster()
        Dim h = Haupt()
        Verbinden(h)
        Ui(Sub()
               Assert.True(h.SerialPort1.IsOpen)
               h.BeendenToolStripMenuItem1.PerformClick()
               Assert.False(h.SerialPort1.IsOpen)
               ' Once the main form is disposed, the next Haupt() call starts it again.
               Assert.True(h.IsDisposed)
           End Sub)
    End Sub

End Class
