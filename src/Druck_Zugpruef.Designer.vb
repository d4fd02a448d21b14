<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Druck_Zugpruef
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Druck_Zugpruef))
        Me.dChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ZpFirmendaten = New System.Windows.Forms.GroupBox()
        Me.lblZpPlzOrt = New System.Windows.Forms.Label()
        Me.lblZpStaße = New System.Windows.Forms.Label()
        Me.lblZpVorname = New System.Windows.Forms.Label()
        Me.lblZpName = New System.Windows.Forms.Label()
        Me.lblPlzOrt = New System.Windows.Forms.Label()
        Me.lblStraße = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblFirma = New System.Windows.Forms.Label()
        Me.ZpTechDaten = New System.Windows.Forms.GroupBox()
        Me.lblZpPruefer = New System.Windows.Forms.Label()
        Me.lblPruefer = New System.Windows.Forms.Label()
        Me.lblZpDatum = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblZpFZugZulaessig = New System.Windows.Forms.Label()
        Me.lblZpFBremseSoll = New System.Windows.Forms.Label()
        Me.lblFZugZuleassig = New System.Windows.Forms.Label()
        Me.lblFBremseSoll = New System.Windows.Forms.Label()
        Me.lblZpZugkraft = New System.Windows.Forms.Label()
        Me.lblZpSerNum = New System.Windows.Forms.Label()
        Me.lblZpTyp = New System.Windows.Forms.Label()
        Me.lblZpHersteller = New System.Windows.Forms.Label()
        Me.lblZugkraft = New System.Windows.Forms.Label()
        Me.lblSerNum = New System.Windows.Forms.Label()
        Me.lblTyp = New System.Windows.Forms.Label()
        Me.lblHersteller = New System.Windows.Forms.Label()
        Me.lblZpBezeichnung1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FormularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.dChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ZpFirmendaten.SuspendLayout()
        Me.ZpTechDaten.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dChart
        '
        Me.dChart.BackColor = System.Drawing.Color.LightSteelBlue
        Me.dChart.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalLeft
        Me.dChart.BorderlineColor = System.Drawing.Color.Black
        Me.dChart.BorderlineWidth = 2
        ChartArea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea1.BorderColor = System.Drawing.Color.DarkRed
        ChartArea1.Name = "ChartArea1"
        Me.dChart.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.dChart.Legends.Add(Legend1)
        Me.dChart.Location = New System.Drawing.Point(0, 267)
        Me.dChart.Name = "dChart"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.LabelForeColor = System.Drawing.Color.Gray
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.dChart.Series.Add(Series1)
        Me.dChart.Size = New System.Drawing.Size(600, 300)
        Me.dChart.TabIndex = 0
        Me.dChart.Text = "Chart1"
        '
        'ZpFirmendaten
        '
        Me.ZpFirmendaten.Controls.Add(Me.lblZpPlzOrt)
        Me.ZpFirmendaten.Controls.Add(Me.lblZpStaße)
        Me.ZpFirmendaten.Controls.Add(Me.lblZpVorname)
        Me.ZpFirmendaten.Controls.Add(Me.lblZpName)
        Me.ZpFirmendaten.Controls.Add(Me.lblPlzOrt)
        Me.ZpFirmendaten.Controls.Add(Me.lblStraße)
        Me.ZpFirmendaten.Controls.Add(Me.lblName)
        Me.ZpFirmendaten.Controls.Add(Me.lblFirma)
        Me.ZpFirmendaten.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZpFirmendaten.Location = New System.Drawing.Point(1, 60)
        Me.ZpFirmendaten.Name = "ZpFirmendaten"
        Me.ZpFirmendaten.Size = New System.Drawing.Size(300, 100)
        Me.ZpFirmendaten.TabIndex = 11
        Me.ZpFirmendaten.TabStop = False
        Me.ZpFirmendaten.Text = "Kundendaten"
        '
        'lblZpPlzOrt
        '
        Me.lblZpPlzOrt.Location = New System.Drawing.Point(80, 80)
        Me.lblZpPlzOrt.Name = "lblZpPlzOrt"
        Me.lblZpPlzOrt.Size = New System.Drawing.Size(200, 15)
        Me.lblZpPlzOrt.TabIndex = 15
        '
        'lblZpStaße
        '
        Me.lblZpStaße.Location = New System.Drawing.Point(80, 60)
        Me.lblZpStaße.Name = "lblZpStaße"
        Me.lblZpStaße.Size = New System.Drawing.Size(200, 15)
        Me.lblZpStaße.TabIndex = 14
        '
        'lblZpVorname
        '
        Me.lblZpVorname.Location = New System.Drawing.Point(80, 40)
        Me.lblZpVorname.Name = "lblZpVorname"
        Me.lblZpVorname.Size = New System.Drawing.Size(200, 15)
        Me.lblZpVorname.TabIndex = 13
        '
        'lblZpName
        '
        Me.lblZpName.Location = New System.Drawing.Point(80, 20)
        Me.lblZpName.Name = "lblZpName"
        Me.lblZpName.Size = New System.Drawing.Size(200, 15)
        Me.lblZpName.TabIndex = 12
        '
        'lblPlzOrt
        '
        Me.lblPlzOrt.AutoSize = True
        Me.lblPlzOrt.Location = New System.Drawing.Point(10, 80)
        Me.lblPlzOrt.Name = "lblPlzOrt"
        Me.lblPlzOrt.Size = New System.Drawing.Size(43, 13)
        Me.lblPlzOrt.TabIndex = 3
        Me.lblPlzOrt.Text = "Plz/Ort:"
        '
        'lblStraße
        '
        Me.lblStraße.AutoSize = True
        Me.lblStraße.Location = New System.Drawing.Point(10, 60)
        Me.lblStraße.Name = "lblStraße"
        Me.lblStraße.Size = New System.Drawing.Size(41, 13)
        Me.lblStraße.TabIndex = 2
        Me.lblStraße.Text = "Straße:"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(10, 40)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(52, 13)
        Me.lblName.TabIndex = 1
        Me.lblName.Text = "Vorname:"
        '
        'lblFirma
        '
        Me.lblFirma.AutoSize = True
        Me.lblFirma.Location = New System.Drawing.Point(10, 20)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(38, 13)
        Me.lblFirma.TabIndex = 0
        Me.lblFirma.Text = "Name:"
        '
        'ZpTechDaten
        '
        Me.ZpTechDaten.Controls.Add(Me.lblZpPruefer)
        Me.ZpTechDaten.Controls.Add(Me.lblPruefer)
        Me.ZpTechDaten.Controls.Add(Me.lblZpDatum)
        Me.ZpTechDaten.Controls.Add(Me.lblDatum)
        Me.ZpTechDaten.Controls.Add(Me.lblZpFZugZulaessig)
        Me.ZpTechDaten.Controls.Add(Me.lblZpFBremseSoll)
        Me.ZpTechDaten.Controls.Add(Me.lblFZugZuleassig)
        Me.ZpTechDaten.Controls.Add(Me.lblFBremseSoll)
        Me.ZpTechDaten.Controls.Add(Me.lblZpZugkraft)
        Me.ZpTechDaten.Controls.Add(Me.lblZpSerNum)
        Me.ZpTechDaten.Controls.Add(Me.lblZpTyp)
        Me.ZpTechDaten.Controls.Add(Me.lblZpHersteller)
        Me.ZpTechDaten.Controls.Add(Me.lblZugkraft)
        Me.ZpTechDaten.Controls.Add(Me.lblSerNum)
        Me.ZpTechDaten.Controls.Add(Me.lblTyp)
        Me.ZpTechDaten.Controls.Add(Me.lblHersteller)
        Me.ZpTechDaten.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZpTechDaten.Location = New System.Drawing.Point(318, 60)
        Me.ZpTechDaten.Name = "ZpTechDaten"
        Me.ZpTechDaten.Size = New System.Drawing.Size(283, 183)
        Me.ZpTechDaten.TabIndex = 12
        Me.ZpTechDaten.TabStop = False
        Me.ZpTechDaten.Text = "Technische Daten"
        '
        'lblZpPruefer
        '
        Me.lblZpPruefer.Location = New System.Drawing.Point(130, 160)
        Me.lblZpPruefer.Name = "lblZpPruefer"
        Me.lblZpPruefer.Size = New System.Drawing.Size(130, 15)
        Me.lblZpPruefer.TabIndex = 26
        '
        'lblPruefer
        '
        Me.lblPruefer.AutoSize = True
        Me.lblPruefer.Location = New System.Drawing.Point(10, 160)
        Me.lblPruefer.Name = "lblPruefer"
        Me.lblPruefer.Size = New System.Drawing.Size(38, 13)
        Me.lblPruefer.TabIndex = 25
        Me.lblPruefer.Text = "Prüfer:"
        '
        'lblZpDatum
        '
        Me.lblZpDatum.Location = New System.Drawing.Point(130, 140)
        Me.lblZpDatum.Name = "lblZpDatum"
        Me.lblZpDatum.Size = New System.Drawing.Size(130, 15)
        Me.lblZpDatum.TabIndex = 24
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(10, 140)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(58, 13)
        Me.lblDatum.TabIndex = 23
        Me.lblDatum.Text = "Prüfdatum:"
        '
        'lblZpFZugZulaessig
        '
        Me.lblZpFZugZulaessig.Location = New System.Drawing.Point(130, 120)
        Me.lblZpFZugZulaessig.Name = "lblZpFZugZulaessig"
        Me.lblZpFZugZulaessig.Size = New System.Drawing.Size(130, 15)
        Me.lblZpFZugZulaessig.TabIndex = 16
        '
        'lblZpFBremseSoll
        '
        Me.lblZpFBremseSoll.Location = New System.Drawing.Point(130, 100)
        Me.lblZpFBremseSoll.Name = "lblZpFBremseSoll"
        Me.lblZpFBremseSoll.Size = New System.Drawing.Size(130, 15)
        Me.lblZpFBremseSoll.TabIndex = 22
        '
        'lblFZugZuleassig
        '
        Me.lblFZugZuleassig.AutoSize = True
        Me.lblFZugZuleassig.Location = New System.Drawing.Point(10, 120)
        Me.lblFZugZuleassig.Name = "lblFZugZuleassig"
        Me.lblFZugZuleassig.Size = New System.Drawing.Size(101, 13)
        Me.lblFZugZuleassig.TabIndex = 19
        Me.lblFZugZuleassig.Text = "F-Zug zulässig (kN):"
        '
        'lblFBremseSoll
        '
        Me.lblFBremseSoll.AutoSize = True
        Me.lblFBremseSoll.Location = New System.Drawing.Point(10, 100)
        Me.lblFBremseSoll.Name = "lblFBremseSoll"
        Me.lblFBremseSoll.Size = New System.Drawing.Size(95, 13)
        Me.lblFBremseSoll.TabIndex = 18
        Me.lblFBremseSoll.Text = "F-Bremse soll (kN):"
        '
        'lblZpZugkraft
        '
        Me.lblZpZugkraft.Location = New System.Drawing.Point(130, 80)
        Me.lblZpZugkraft.Name = "lblZpZugkraft"
        Me.lblZpZugkraft.Size = New System.Drawing.Size(130, 15)
        Me.lblZpZugkraft.TabIndex = 15
        '
        'lblZpSerNum
        '
        Me.lblZpSerNum.Location = New System.Drawing.Point(130, 60)
        Me.lblZpSerNum.Name = "lblZpSerNum"
        Me.lblZpSerNum.Size = New System.Drawing.Size(130, 15)
        Me.lblZpSerNum.TabIndex = 14
        '
        'lblZpTyp
        '
        Me.lblZpTyp.Location = New System.Drawing.Point(130, 40)
        Me.lblZpTyp.Name = "lblZpTyp"
        Me.lblZpTyp.Size = New System.Drawing.Size(130, 15)
        Me.lblZpTyp.TabIndex = 13
        '
        'lblZpHersteller
        '
        Me.lblZpHersteller.Location = New System.Drawing.Point(130, 20)
        Me.lblZpHersteller.Name = "lblZpHersteller"
        Me.lblZpHersteller.Size = New System.Drawing.Size(130, 15)
        Me.lblZpHersteller.TabIndex = 12
        '
        'lblZugkraft
        '
        Me.lblZugkraft.AutoSize = True
        Me.lblZugkraft.Location = New System.Drawing.Point(10, 80)
        Me.lblZugkraft.Name = "lblZugkraft"
        Me.lblZugkraft.Size = New System.Drawing.Size(73, 13)
        Me.lblZugkraft.TabIndex = 3
        Me.lblZugkraft.Text = "Zugkraft (kN):"
        '
        'lblSerNum
        '
        Me.lblSerNum.AutoSize = True
        Me.lblSerNum.Location = New System.Drawing.Point(10, 60)
        Me.lblSerNum.Name = "lblSerNum"
        Me.lblSerNum.Size = New System.Drawing.Size(71, 13)
        Me.lblSerNum.TabIndex = 2
        Me.lblSerNum.Text = "Ser.-Nummer:"
        '
        'lblTyp
        '
        Me.lblTyp.AutoSize = True
        Me.lblTyp.Location = New System.Drawing.Point(10, 40)
        Me.lblTyp.Name = "lblTyp"
        Me.lblTyp.Size = New System.Drawing.Size(28, 13)
        Me.lblTyp.TabIndex = 1
        Me.lblTyp.Text = "Typ:"
        '
        'lblHersteller
        '
        Me.lblHersteller.AutoSize = True
        Me.lblHersteller.Location = New System.Drawing.Point(10, 20)
        Me.lblHersteller.Name = "lblHersteller"
        Me.lblHersteller.Size = New System.Drawing.Size(54, 13)
        Me.lblHersteller.TabIndex = 0
        Me.lblHersteller.Text = "Hersteller:"
        '
        'lblZpBezeichnung1
        '
        Me.lblZpBezeichnung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZpBezeichnung1.Location = New System.Drawing.Point(1, 24)
        Me.lblZpBezeichnung1.Name = "lblZpBezeichnung1"
        Me.lblZpBezeichnung1.Size = New System.Drawing.Size(599, 30)
        Me.lblZpBezeichnung1.TabIndex = 13
        Me.lblZpBezeichnung1.Text = "Windenprüfung nach DGUV V54, Forstseilwinde"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FormularToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(644, 24)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FormularToolStripMenuItem
        '
        Me.FormularToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DruckenToolStripMenuItem, Me.ToolStripSeparator1, Me.BeendenToolStripMenuItem})
        Me.FormularToolStripMenuItem.Name = "FormularToolStripMenuItem"
        Me.FormularToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.FormularToolStripMenuItem.Text = "Formular"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(117, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'Druck_Zugpruef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(644, 587)
        Me.Controls.Add(Me.lblZpBezeichnung1)
        Me.Controls.Add(Me.ZpTechDaten)
        Me.Controls.Add(Me.ZpFirmendaten)
        Me.Controls.Add(Me.dChart)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Druck_Zugpruef"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ELTENIA-SWPG - Zugprüfung"
        CType(Me.dChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ZpFirmendaten.ResumeLayout(False)
        Me.ZpFirmendaten.PerformLayout()
        Me.ZpTechDaten.ResumeLayout(False)
        Me.ZpTechDaten.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ZpFirmendaten As System.Windows.Forms.GroupBox
    Friend WithEvents lblPlzOrt As System.Windows.Forms.Label
    Friend WithEvents lblStraße As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblFirma As System.Windows.Forms.Label
    Friend WithEvents lblZpPlzOrt As System.Windows.Forms.Label
    Friend WithEvents lblZpStaße As System.Windows.Forms.Label
    Friend WithEvents lblZpVorname As System.Windows.Forms.Label
    Friend WithEvents lblZpName As System.Windows.Forms.Label
    Friend WithEvents ZpTechDaten As System.Windows.Forms.GroupBox
    Friend WithEvents lblZpZugkraft As System.Windows.Forms.Label
    Friend WithEvents lblZpSerNum As System.Windows.Forms.Label
    Friend WithEvents lblZpTyp As System.Windows.Forms.Label
    Friend WithEvents lblZpHersteller As System.Windows.Forms.Label
    Friend WithEvents lblZugkraft As System.Windows.Forms.Label
    Friend WithEvents lblSerNum As System.Windows.Forms.Label
    Friend WithEvents lblTyp As System.Windows.Forms.Label
    Friend WithEvents lblHersteller As System.Windows.Forms.Label
    Friend WithEvents lblFZugZuleassig As System.Windows.Forms.Label
    Friend WithEvents lblFBremseSoll As System.Windows.Forms.Label
    Friend WithEvents lblZpBezeichnung1 As System.Windows.Forms.Label
    Friend WithEvents lblZpFZugZulaessig As System.Windows.Forms.Label
    Friend WithEvents lblZpFBremseSoll As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FormularToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblZpPruefer As System.Windows.Forms.Label
    Friend WithEvents lblPruefer As System.Windows.Forms.Label
    Friend WithEvents lblZpDatum As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
End Class
