' Renders a one-page inspection report for a forest cable winch and shows it in a print preview.
' The Seitenvorschau menu handler hands PrintDocument2 to a PrintPreviewDialog, which raises
' BeginPrint and then PrintPage. PrintPage draws the whole sheet from values held elsewhere:
' margins from the Raender text boxes, header fields from Haupt01, per-item results from the *_out
' values, and the company footer from Einstellungen_Daten. PrintPage never sets HasMorePages,
' which defaults to False, so each print run stops after this single page. BeginPrint zeroes the
' counters before every run, so repeated previews start from the same state.
Imports System.Drawing.Printing


Public Class Druck_Sichtpruef

    Dim index As Integer = 0
    ''' <summary>
    ''' Page counter, zeroed both when the preview is opened and again in BeginPrint.
    ''' </summary>
    Dim pageNb As Integer = 0
    ''' <summary>
    ''' Text position counter, zeroed in BeginPrint at the start of each print run.
    ''' </summary>
    Dim indexText As Integer = 0

   
    ''' <summary>
    ''' Opens a modal preview of PrintDocument2; the dialog drives BeginPrint and PrintPage itself,
    ''' so the page is rendered only after ShowDialog starts.
    ''' </summary>
    Private Sub SeitenvorschauToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SeitenvorschauToolStripMenuItem.Click

        ' Using disposes the dialog once ShowDialog returns, so each click builds a fresh preview
        ' window.
        Using preview = New PrintPreviewDialog
            pageNb = 0
            PrintDocument2.DocumentName = "Test" ' argh!!, can't put a path in this
            preview.Document = PrintDocument2
            preview.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Draws the entire report onto one page. The heading block moves with both the left and top
    ''' margins, but the section boxes from item 1 onward use fixed Y values and move only with the
    ''' left margin. Coordinates are in the Graphics default print unit of hundredths of an inch.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument2.PrintPage

        Dim Logo As System.Drawing.Image

        Dim RandLinks As Integer
        Dim RandOben As Integer

        Dim RandBreite As Integer
        Dim RandHoehe As Integer

        Dim RandL As Integer
        Dim RandO As Integer


        'Einlesen der Seitenränder

        RandLinks = Raender.txtRandLinks.Text
        ' Each margin comes from the text of a Raender text box through implicit string-to-Integer
        ' conversion; a box holding non-numeric text makes the conversion throw, and the page is
        ' not drawn.
        RandBreite = Raender.txtRandBreite.Text

        RandOben = Raender.txtRandOben.Text
        RandHoehe = Raender.txtRandHoehe.Text

        ' RandL and RandO are extra offsets that apply only to the logo position.
        RandL = Raender.txtPosLinks.Text
        RandO = Raender.txtPosOben.Text

        '*********************************************************************************

        Logo = System.Drawing.Image.FromFile("C:\ROPO-CHECK100\Logo.jpg")

        ' Logo corner is margin plus offset; with RandLinks 50, RandL 500, RandOben 40 and RandO 0
        ' it lands at (550, 40).
        Dim ul As Point = New Point(RandLinks + RandL, RandOben + RandO)

        '####################################################################'




        Dim g As Graphics = e.Graphics

        ' Font8 is used for the header fields and Font7 for all section text; both are rebuilt on
        ' every PrintPage call.
        Dim Font7 As New System.Drawing.Font("Arial", 7)
        Dim Font8 As New System.Drawing.Font("Arial", 8)
        ' Blue marks every checked result value, while labels and free text stay black.
        Dim blueBrush As System.Drawing.Brush = System.Drawing.Brushes.Blue     ' Use Blue for brush color

        ' Despite its name, this pen draws light gray; it is used for every frame and divider on
        ' the page.
        Dim whitePen As New Pen(Color.LightGray, 1)        'Zeichne Rahmen



        g.DrawImage(Logo, ul)
        ' Disposing straight after drawing releases the file handle that Image.FromFile holds, so
        ' the logo file is not left locked between preview renders.
        Logo.Dispose()


        ' Header labels sit at RandLinks and the matching values 100 units to their right, in rows
        ' 20 units apart starting 20 below the top margin.
        g.DrawString("Name:", Font8, System.Drawing.Brushes.Black, New Point(RandLinks, RandOben + 20))
        g.DrawString("Vorname:", Font8, System.Drawing.Brushes.Black, New Point(RandLinks + 200, RandOben + 20))
        g.DrawString("Typ:", Font8, System.Drawing.Brushes.Black, New Point(RandLinks, RandOben + 40))
        g.DrawString("Ser.-Nummer:", Font8, System.Drawing.Brushes.Black, New Point(RandLinks, RandOben + 60))
        g.DrawString("Prüfdatum:", Font8, System.Drawing.Brushes.Black, New Point(RandLinks, RandOben + 80))

        ' The 14-point title sits at RandOben + 110, just above the separator line drawn at
        ' RandOben + 140.
        g.DrawString("Windenprüfung nach DGUV V54, Forstseilwinde", New Font("Arial", 14), System.Drawing.Brushes.Black, New Point(RandLinks, RandOben + 110))

        g.DrawString(Haupt01.txtName.Text, Font8, System.Drawing.Brushes.Black, New Point(RandLinks + 100, RandOben + 20))
        g.DrawString(Haupt01.txtVorname.Text, Font8, System.Drawing.Brushes.Black, New Point(RandLinks + 275, RandOben + 20))

        g.DrawString(Haupt01.txtTyp.Text, Font8, System.Drawing.Brushes.Black, New Point(RandLinks + 100, RandOben + 40))
        g.DrawString(Haupt01.txtSerNum.Text, Font8, System.Drawing.Brushes.Black, New Point(RandLinks + 100, RandOben + 60))

        ' The same date value is drawn again in the signature row at the bottom.
        g.DrawString(DatumPruefung, Font8, System.Drawing.Brushes.Black, New Point(RandLinks + 100, RandOben + 80))

        ' The separator runs from RandLinks to RandLinks + RandBreite, the same span every section
        ' box uses.
        g.DrawLine(whitePen, RandLinks, RandOben + 140, RandLinks + RandBreite, RandOben + 140)

        ' The width expression RandLinks + (RandBreite - RandLinks) reduces to RandBreite; with
        ' RandLinks 50 and RandBreite 700 the box spans X 50 to 750, matching the separator. Each
        ' box starts 5 units below the previous one, so this box ends at 250 and the next starts
        ' at 255.
        g.DrawRectangle(whitePen, RandLinks, 200, RandLinks + (RandBreite - RandLinks), 50)
        ' Every section uses four columns: item name at RandLinks, component description at +150,
        ' check label at +470 and the blue result at +630, with rows 15 units apart.
        g.DrawString(" 1. Kennzeichnung: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 205))
        g.DrawString("Fabrikschilder, Hinweisschilder", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 205))
        g.DrawString("Vollständigkeit: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 205))
        g.DrawString("Dauerhaftigkeit: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 220))
        g.DrawString("Erkennbarkeit: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 235))
        g.DrawString(opt1_01_out, Font7, blueBrush, New Point(RandLinks + 630, 205))
        g.DrawString(opt1_03_out, Font7, blueBrush, New Point(RandLinks + 630, 220))
        g.DrawString(opt1_05_out, Font7, blueBrush, New Point(RandLinks + 630, 235))

        ' Section 2 is 100 tall (255 to 355); the inner line at 305 splits its two component
        ' groups and starts at the description column, leaving the section name cell undivided.
        g.DrawRectangle(whitePen, RandLinks, 255, RandLinks + (RandBreite - RandLinks), 100)
        g.DrawLine(whitePen, RandLinks + 150, 305, RandLinks + RandBreite, 305)
        g.DrawString(" 2. Tragkonstruktion: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 260))
        g.DrawString("Träger, Stäbe, Verbindungen,", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 260))
        g.DrawString("Aufhängungen von Geräten und Umlenkrollen", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 275))
        g.DrawString("Befestigung: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 260))
        g.DrawString("Zustand (Korrosion): ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 275))
        g.DrawString("Vollständigkeit: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 290))

        g.DrawString("Transporteinrichtung (Dreipunktanbau),", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 310))
        g.DrawString("Befestigungseinrichtungen,", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 325))
        g.DrawString("Abstelleinrichtung", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 340))

        g.DrawString("Befestigung: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 310))
        g.DrawString("Zustand (Korrosion): ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 325))
        g.DrawString("Vollständigkeit: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 340))

        ' The result names step by two (01, 03, 05 ...), one per check row, and each is drawn at
        ' the same Y as its label.
        g.DrawString(opt2_01_out, Font7, blueBrush, New Point(RandLinks + 630, 260))
        g.DrawString(opt2_03_out, Font7, blueBrush, New Point(RandLinks + 630, 275))
        g.DrawString(opt2_05_out, Font7, blueBrush, New Point(RandLinks + 630, 290))

        g.DrawString(opt2_07_out, Font7, blueBrush, New Point(RandLinks + 630, 310))
        g.DrawString(opt2_09_out, Font7, blueBrush, New Point(RandLinks + 630, 325))
        g.DrawString(opt2_11_out, Font7, blueBrush, New Point(RandLinks + 630, 340))

        ' Section 3 holds one component with two checks; the description's three lines give the
        ' guard dimensions for the two load classes.
        g.DrawRectangle(whitePen, RandLinks, 360, RandLinks + (RandBreite - RandLinks), 50)
        g.DrawString(" 3. Schutzeinrichtung: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 365))

        g.DrawString("Schutzgitter zum Fahrerhaus", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 365))
        g.DrawString("< 40kN = 2000 x 750 mm", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 380))
        g.DrawString("> 40kN = 2300 x 900 mm", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 395))

        g.DrawString("Zustand:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 365))
        g.DrawString("Vollständigkeit:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 380))

        g.DrawString(opt3_01_out, Font7, blueBrush, New Point(RandLinks + 630, 365))
        g.DrawString(opt3_03_out, Font7, blueBrush, New Point(RandLinks + 630, 380))

        ' Section 4 spans 415 to 550, and the dividers at 450 and 485 split it into three
        ' component groups with two, two and four checks.
        g.DrawRectangle(whitePen, RandLinks, 415, RandLinks + (RandBreite - RandLinks), 135)
        g.DrawLine(whitePen, RandLinks + 150, 450, RandLinks + RandBreite, 450)
        g.DrawLine(whitePen, RandLinks + 150, 485, RandLinks + RandBreite, 485)


        g.DrawString(" 4. Antrieb: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 420))
        g.DrawString("Gelenkwelle mit Schutz", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 420))
        g.DrawString("Zustand:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 420))
        g.DrawString("Vollständigkeit:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 435))
        g.DrawString("Schutzabdeckungen", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 455))
        g.DrawString("Zustand:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 455))
        g.DrawString("Vollständigkeit:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 470))
        g.DrawString("Seiltrommel, Bordscheiben, Seilrollen, Ketten", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 490))
        g.DrawString("Befestigung:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 490))
        g.DrawString("Lagerung:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 505))
        g.DrawString("Funktion:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 520))
        g.DrawString("Zustand:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 535))
 
        ' The Y values here must stay paired with the labels above; the 455 and 490 rows skip 5
        ' units to clear the dividers at 450 and 485.
        g.DrawString(opt4_01_out, Font7, blueBrush, New Point(RandLinks + 630, 420))
        g.DrawString(opt4_03_out, Font7, blueBrush, New Point(RandLinks + 630, 435))
        g.DrawString(opt4_05_out, Font7, blueBrush, New Point(RandLinks + 630, 455))
        g.DrawString(opt4_07_out, Font7, blueBrush, New Point(RandLinks + 630, 470))
        g.DrawString(opt4_09_out, Font7, blueBrush, New Point(RandLinks + 630, 490))
        g.DrawString(opt4_11_out, Font7, blueBrush, New Point(RandLinks + 630, 505))
        g.DrawString(opt4_13_out, Font7, blueBrush, New Point(RandLinks + 630, 520))
        g.DrawString(opt4_15_out, Font7, blueBrush, New Point(RandLinks + 630, 535))

        ' Section 5 spans 555 to 780, and the dividers at 635 and 715 separate manual, cable and
        ' radio control, each with its own set of checks.
        g.DrawRectangle(whitePen, RandLinks, 555, RandLinks + (RandBreite - RandLinks), 225)


        g.DrawLine(whitePen, RandLinks + 150, 635, RandLinks + RandBreite, 635)
        g.DrawLine(whitePen, RandLinks + 150, 715, RandLinks + RandBreite, 715)


        g.DrawString(" 5. Befehleinrichtungen: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 560))
        g.DrawString("Handbetätigung", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 560))
        g.DrawString("Funktion:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 560))
        g.DrawString("Zustand:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 575))
        g.DrawString("Leichtgängigkeit:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 590))
        g.DrawString("Seillänge (min. 5m):", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 605))
        g.DrawString("Kennzeichnung:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 620))

        g.DrawString("Fernbedienung (Kabel)", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 640))
        g.DrawString("Funktion:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 640))
        g.DrawString("Zustand:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 655))
        g.DrawString("Kennzeichnung:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 670))
        g.DrawString("unbeabsichtigte Betätigung:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 685))
        g.DrawString("Kabellänge (min. 5m):", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 700))

        g.DrawString("Fernbedienung (Funk)", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 720))
        g.DrawString("Funktion:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 720))
        g.DrawString("Zustand:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 735))
        g.DrawString("Kennzeichnung:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 750))
        g.DrawString("unbeabsichtigte Betätigung:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 765))


        ' Fourteen result values, numbered 01 to 27 in odd steps, are laid out in three blocks
        ' that follow the three control types.
        g.DrawString(opt5_01_out, Font7, blueBrush, New Point(RandLinks + 630, 560))
        g.DrawString(opt5_03_out, Font7, blueBrush, New Point(RandLinks + 630, 575))
        g.DrawString(opt5_05_out, Font7, blueBrush, New Point(RandLinks + 630, 590))
        g.DrawString(opt5_07_out, Font7, blueBrush, New Point(RandLinks + 630, 605))
        g.DrawString(opt5_09_out, Font7, blueBrush, New Point(RandLinks + 630, 620))

        g.DrawString(opt5_11_out, Font7, blueBrush, New Point(RandLinks + 630, 640))
        g.DrawString(opt5_13_out, Font7, blueBrush, New Point(RandLinks + 630, 655))
        g.DrawString(opt5_15_out, Font7, blueBrush, New Point(RandLinks + 630, 670))
        g.DrawString(opt5_17_out, Font7, blueBrush, New Point(RandLinks + 630, 685))
        g.DrawString(opt5_19_out, Font7, blueBrush, New Point(RandLinks + 630, 700))

        g.DrawString(opt5_21_out, Font7, blueBrush, New Point(RandLinks + 630, 720))
        g.DrawString(opt5_23_out, Font7, blueBrush, New Point(RandLinks + 630, 735))
        g.DrawString(opt5_25_out, Font7, blueBrush, New Point(RandLinks + 630, 750))
        g.DrawString(opt5_27_out, Font7, blueBrush, New Point(RandLinks + 630, 765))

        ' Section 6 places the chosen cable and the wire-break count, each under a small 5-point
        ' caption, in the description column, while five condition checks fill the right-hand
        ' columns.
        g.DrawRectangle(whitePen, RandLinks, 785, RandLinks + (RandBreite - RandLinks), 95)
        g.DrawString(" 6. Seil: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 790))

        g.DrawString("gewähltes Windenseil:", New Font("Arial", 5), System.Drawing.Brushes.Black, New Point(RandLinks + 150, 793))
        g.DrawString(Seil_out, Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 805))

        g.DrawString("Anzahl Drahtbrüche:", New Font("Arial", 5), System.Drawing.Brushes.Black, New Point(RandLinks + 150, 838))
        g.DrawString(Draht_out, Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 850))

        g.DrawString("Verformung (Knicke, Klanken):", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 790))
        g.DrawString("Abrieb:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 805))
        g.DrawString("Korrosion:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 820))
        g.DrawString("Endbefestigung an der Trommel:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 835))
        g.DrawString("Endmarkierung am Seil:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 850))
        ' This 5-point note sits 5 units further right than the labels so it reads as a sub-line
        ' of the end-marking check.
        g.DrawString("(min. 3 Windungen)", New Font("Arial", 5), System.Drawing.Brushes.Black, New Point(RandLinks + 475, 862))

        g.DrawString(opt6_01_out, Font7, blueBrush, New Point(RandLinks + 630, 790))
        g.DrawString(opt6_03_out, Font7, blueBrush, New Point(RandLinks + 630, 805))
        g.DrawString(opt6_05_out, Font7, blueBrush, New Point(RandLinks + 630, 820))
        g.DrawString(opt6_07_out, Font7, blueBrush, New Point(RandLinks + 630, 835))
        g.DrawString(opt6_09_out, Font7, blueBrush, New Point(RandLinks + 630, 850))

        ' Section 7 is a single row: the chosen hook or eye type in the description column and one
        ' condition result.
        g.DrawRectangle(whitePen, RandLinks, 885, RandLinks + (RandBreite - RandLinks), 35)
        g.DrawString(" 7. Haken, Auge: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 890))
        g.DrawString(Haken_out, Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 890))
        g.DrawString("Zustand:", Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 470, 890))
        g.DrawString(opt7_01_out, Font7, blueBrush, New Point(RandLinks + 630, 890))

        ' Section 8 prints four remark lines at +120 rather than +150, spaced 15 units apart; text
        ' longer than the box is not wrapped or clipped.
        g.DrawRectangle(whitePen, RandLinks, 925, RandLinks + (RandBreite - RandLinks), 80)
        g.DrawString(" 8. Bemerkungen: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 930))
        g.DrawString(txt8_01_out, Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 120, 930))
        g.DrawString(txt8_02_out, Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 120, 945))
        g.DrawString(txt8_03_out, Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 120, 960))
        g.DrawString(txt8_04_out, Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 120, 975))

        ' Section 9 shows the result text in the description column and its blue marker at the
        ' check-label column (+470) instead of the result column.
        g.DrawRectangle(whitePen, RandLinks, 1010, RandLinks + (RandBreite - RandLinks), 30)
        g.DrawString(" 9. Prüfergebnis: ", Font7, System.Drawing.Brushes.Black, New Point(RandLinks, 1020))
        g.DrawString(PruefText_out, Font7, System.Drawing.Brushes.Black, New Point(RandLinks + 150, 1020))
        g.DrawString(opt0_01_out, Font7, blueBrush, New Point(RandLinks + 470, 1020))

        ' The date followed by a comma and then the examiner name sit just above the signature
        ' line at 1075, with their captions drawn below it.
        g.DrawString(DatumPruefung & ",", New Font("Arial", 7), System.Drawing.Brushes.Black, New Point(RandLinks + 2, 1063))
        g.DrawString(Haupt01.txtPrüfer.Text, New Font("Arial", 7), System.Drawing.Brushes.Black, New Point(RandLinks + 60, 1063))

        g.DrawString(" Datum, Prüfer ", New Font("Arial", 6), System.Drawing.Brushes.Black, New Point(RandLinks, 1080))
        ' The signature caption starts 400 units in from the left margin, so the signature area
        ' shares the single line drawn beneath.
        g.DrawString(" Unterschrift ", New Font("Arial", 6), System.Drawing.Brushes.Black, New Point(RandLinks + 400, 1080))

        g.DrawLine(whitePen, RandLinks, 1075, RandLinks + RandBreite, 1075)

        ' Footer: company name, street and postcode/city in columns at +0, +250 and +500, below
        ' the rule at 1110.
        g.DrawString(Einstellungen_Daten.txtFirma.Text, New Font("Arial", 7), System.Drawing.Brushes.Black, New Point(RandLinks, 1120))
        g.DrawString(Einstellungen_Daten.txtFaStraße.Text, New Font("Arial", 7), System.Drawing.Brushes.Black, New Point(RandLinks + 250, 1120))
        g.DrawString(Einstellungen_Daten.txtFaPlzOrt.Text, New Font("Arial", 7), System.Drawing.Brushes.Black, New Point(RandLinks + 500, 1120))

        g.DrawLine(whitePen, RandLinks, 1110, RandLinks + RandBreite, 1110)

    End Sub

    ''' <summary>
    ''' Runs once before the first PrintPage of every print run, including the run the preview
    ''' dialog starts, so the counters never carry over from an earlier run.
    ''' </summary>
    Private Sub PrintDocument2_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument2.BeginPrint
        pageNb = 0
        indexText = 0
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Closing the form also releases the PrintDocument2 component it owns.
        Me.Close()
    End Sub
End Class
