Imports System.Drawing
Imports System.Drawing.Printing
Imports GALVOTOR.My.MyProject

''' <summary>
''' Checks the two report forms through the main form's buttons: the pull-test report's labels,
''' curve and print preview, and the visual-inspection page drawn into bitmaps and scanned for blue
''' ink and for its left margin.
''' </summary>
Public Class BerichtTests

    <Fact>
    Sub ZugpruefungZeigtWerteKurveUndVorschau()
        Dim h = Haupt()
        Ui(Sub()
               h.txtName.Text = "Huber"
               h.txtSerNum.Text = "S-17"
               h.txtZugkraft.Text = "4"
               DatumPruefung = "01.12.2026"
               ' Samples run 0, 10, …, 600; the chart checks below expect point 60 at X 60 and Y
               ' 6.0, that is 600 scaled down by 100, and an X axis ending at 60.
               For i = 0 To 60
                   Rmw1(i) = i * 10
               Next
               h.cmdForstZug.PerformClick()
               Dim z = Forms.Druck_Zugpruef
               Assert.True(z.Visible)
               Assert.Equal({"Huber", "S-17", "4", "5", "4.4", "01.12.2026", "Max Mustermann"},
                            {z.lblZpName.Text, z.lblZpSerNum.Text, z.lblZpZugkraft.Text, z.lblZpFBremseSoll.Text,
                             z.lblZpFZugZulaessig.Text, z.lblZpDatum.Text, z.lblZpPruefer.Text})
               Dim punkte = z.dChart.Series(0).Points
               Assert.Equal(61, punkte.Count)
               Assert.Equal(60.0, punkte(60).XValue)
               Assert.Equal(6.0, punkte(60).YValues(0))
               Assert.Equal(60.0, z.dChart.ChartAreas(0).AxisX.Maximum)

               ' The answer is registered before the click because the preview is modal:
               ' PerformClick returns only after the timer's callback has closed it, and the menu
               ' must be hidden while the dialog is open and shown again afterwards.
               Dim vorschau As PrintPreviewDialog = Nothing
               Beantworten(Of PrintPreviewDialog)(Sub(d)
                                                      vorschau = d
                                                      Assert.False(z.MenuStrip1.Visible)
                                                      d.Close()
                                                  End Sub)
               z.DruckenToolStripMenuItem.PerformClick()
               Assert.NotNull(vorschau)
               Assert.True(z.MenuStrip1.Visible)
               z.BeendenToolStripMenuItem.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Sub ZugpruefungOhneZugkraftZeigtBerichtOhneSollwerte()
        Dim h = Haupt()
        Ui(Sub()
               h.txtZugkraft.Text = ""
               ' Exceptions the program passes to Application.ThreadException while the button
               ' runs are kept in fehler, so an empty Zugkraft that breaks the report fails the
               ' test here.
               Dim fehler As Exception = Nothing
               Dim fangen As Threading.ThreadExceptionEventHandler = Sub(s, e) fehler = e.Exception
               AddHandler Windows.Forms.Application.ThreadException, fangen
               h.cmdForstZug.PerformClick()
               RemoveHandler Windows.Forms.Application.ThreadException, fangen
               Assert.Null(fehler)
               Dim z = Forms.Druck_Zugpruef
               Assert.True(z.Visible)
               ' Joining both labels checks in one assertion that neither shows a value.
               Assert.Equal("", z.lblZpFBremseSoll.Text & z.lblZpFZugZulaessig.Text)
               z.Close()
           End Sub)
    End Sub

    ''' <summary>Draws the inspection page through Seitenvorschau's PrintDocument2 into a bitmap.</summary>
    Private Function Seite() As Bitmap
        ' Inside the modal preview the document is printed a second time through a
        ' PreviewPrintController so that the first page's image can be read back; it is copied
        ' into a new Bitmap before the dialog closes.
        Dim bild As Bitmap = Nothing
        Beantworten(Of PrintPreviewDialog)(Sub(d)
                                               Dim dokument = d.Document
                                               dokument.PrintController = New PreviewPrintController
                                               dokument.Print()
                                               Dim blatt = CType(dokument.PrintController, PreviewPrintController).GetPreviewPageInfo()(0).Image
                                               bild = New Bitmap(blatt)
                                               d.Close()
                                           End Sub)
        Forms.Druck_Sichtpruef.SeitenvorschauToolStripMenuItem.PerformClick()
        Return bild
    End Function

    ''' <summary>
    ''' Counts strongly blue pixels, sampling every second column and row, so it sees about a
    ''' quarter of them; the tests only compare the result with zero.
    ''' </summary>
    Private Function Blau(ByVal bild As Bitmap) As Integer
        Dim n = 0
        For x = 0 To bild.Width - 1 Step 2
            For y = 0 To bild.Height - 1 Step 2
                Dim p = bild.GetPixel(x, y)
                If p.B > 150 AndAlso p.R < 100 AndAlso p.G < 100 Then n += 1
            Next
        Next
        Return n
    End Function

    ''' <summary>
    ''' Scans column by column from the left and returns the first column holding any pixel darker
    ''' than half brightness, or -1 for a page with no such pixel; a wider left margin moves it to
    ''' the right.
    ''' </summary>
    Private Function ErsteSpalte(ByVal bild As Bitmap) As Integer
        For x = 0 To bild.Width - 1
            For y = 0 To bild.Height - 1
                If bild.GetPixel(x, y).GetBrightness() < 0.5 Then Return x
            Next
        Next
        Return -1
    End Function

    <Fact>
    Sub SichtpruefseiteZeigtErgebnisseMitRaendern()
        Dim h = Haupt()
        Ui(Sub()
               h.cmdNeuePrüefung.PerformClick()
               h.cmdForstSicht.PerformClick()
               Forms.Sichtpruefung.DruckenToolStripMenuItem.PerformClick()
               ' The empty page is taken before any result is set, so it must hold no blue pixels,
               ' while setting the two results below must add some.
               Dim leer = Seite()
               opt1_01_out = "Mangel"
               opt0_01_out = "keine Plakette"
               Dim mitErgebnis = Seite()
               Assert.Equal(0, Blau(leer))
               Assert.True(Blau(mitErgebnis) > 0)

               Dim links = ErsteSpalte(mitErgebnis)
               ' The left margin is read from the Raender form when the page is drawn; it is set
               ' back to 70 before the assertion so that 170 does not stay behind if the assertion
               ' fails.
               Forms.Raender.txtRandLinks.Text = "170"
               Dim verschoben = Seite()
               Forms.Raender.txtRandLinks.Text = "70"
               Assert.True(ErsteSpalte(verschoben) > links)
               Forms.Druck_Sichtpruef.Close()
               ' Answers No to the message box that closing Sichtpruefung brings up, so the close
               ' can finish inside this UI call.
               Meldung(DialogResult.No)
               Forms.Sichtpruefung.Close()
           End Sub)
    End Sub

End Class
