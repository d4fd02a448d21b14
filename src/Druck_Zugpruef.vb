' Fills a printable test report from the main form's entry fields when it loads, works out two
' force limits from the rated pull, and plots a stored force curve over time. The chart reads Rmw1
' from index 0 through Kurve1Zeit, scaling each value down by 100, on axes fixed by Kurve1Zeit and
' Kurve1Wert. Printing hides the menu strip, shows a print preview of the whole form, then shows
' the menu again.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks.Printing


Public Class Druck_Zugpruef


    Private Sub Druck_Zugpruef_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblZpName.Text = Haupt01.txtName.Text
        lblZpVorname.Text = Haupt01.txtVorname.Text
        lblZpStaße.Text = Haupt01.txtStraße.Text
        lblZpPlzOrt.Text = Haupt01.txtPlzOrt.Text
        lblZpHersteller.Text = Haupt01.txtHersteller.Text
        lblZpTyp.Text = Haupt01.txtTyp.Text
        lblZpSerNum.Text = Haupt01.txtSerNum.Text
        lblZpZugkraft.Text = Haupt01.txtZugkraft.Text
        ' Brake target is 1.25 × rated pull, e.g. 20 kN gives 25. Without a number for the rated
        ' pull both values stay empty.
        If IsNumeric(Haupt01.txtZugkraft.Text) Then
            lblZpFBremseSoll.Text = CDbl(Haupt01.txtZugkraft.Text) * 1.25
            ' Allowed pull is 1.1 × rated pull, e.g. 20 kN gives 22.
            lblZpFZugZulaessig.Text = CDbl(Haupt01.txtZugkraft.Text) * 1.1
        End If
        lblZpDatum.Text = DatumPruefung
        lblZpPruefer.Text = Haupt01.txtPrüfer.Text

    End Sub

    'Diagramm erzeugen und füllen mit Werten
    Private Sub dChart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0 ' Datentyp Integer der Punkte
        ' Clearing first makes Series(0) always the new "Kunde" series.
        dChart.Series.Clear()
        dChart.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Kunde"))
        dChart.BackColor = Color.LightSteelBlue


        ' The bound is inclusive, so Kurve1Zeit = 60 plots 61 points at x = 0 to 60, and Rmw1
        ' needs at least that many entries; a stored 2500 is drawn as 25.
        For i = 0 To Kurve1Zeit ' Anzahl der Punkte
            dChart.Series(0).Points.AddXY(i, Rmw1(i) / 100)
        Next

        dChart.Series(0).Color = Color.Red
        dChart.Series(0).BorderWidth = 1
        dChart.Series(0).ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        dChart.ChartAreas(0).BackColor = Color.Transparent
        dChart.ChartAreas(0).AxisX.Minimum = 0
        dChart.ChartAreas(0).AxisX.Maximum = Kurve1Zeit
        dChart.ChartAreas(0).AxisX.Title = "Zeit (s)"
        dChart.ChartAreas(0).AxisX.TitleAlignment = StringAlignment.Center
        dChart.ChartAreas(0).AxisX.LabelStyle.Font = New Font("Arial", 8)
        dChart.ChartAreas(0).AxisY.Minimum = 0
        ' The Y axis top is fixed, so points above Kurve1Wert fall outside the plot area.
        dChart.ChartAreas(0).AxisY.Maximum = Kurve1Wert
        dChart.ChartAreas(0).AxisY.Title = "Zugkraft (kN)"
        dChart.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Center
        dChart.ChartAreas(0).AxisY.LabelStyle.Font = New Font("Arial", 8)

    End Sub

   
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        Dim Druck As New PrintForm 'Neue Instanz

        ' Hidden so the captured form image leaves out the menu.
        MenuStrip1.Visible = False

        Druck.Form = Me ' aktuelle Form auswählen
        Druck.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview ' Druckvorschau

        Druck.Print() ' Vorgang ausführen

        MenuStrip1.Visible = True

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()

    End Sub
End Class
