<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Haupt01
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Haupt01))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Wait = New System.Windows.Forms.Timer(Me.components)
        Me.Button_Connect = New System.Windows.Forms.Button()
        Me.Button_Disconnect = New System.Windows.Forms.Button()
        Me.ComboBox_Comport = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeueDateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OeffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstalationspfadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckeinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServicedatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KalModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BedienungsanleitungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceadresseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VorschriftenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DGUV54ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.stalblDatum = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staPrgBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblRsStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblAutoHand = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtPlzOrt = New System.Windows.Forms.TextBox()
        Me.txtStraße = New System.Windows.Forms.TextBox()
        Me.txtVorname = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblPlzOrt = New System.Windows.Forms.Label()
        Me.lblStraße = New System.Windows.Forms.Label()
        Me.lblVorname = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtPruefDatum = New System.Windows.Forms.TextBox()
        Me.lblPruefDatum = New System.Windows.Forms.Label()
        Me.txtPrüfer = New System.Windows.Forms.TextBox()
        Me.txtZugkraft = New System.Windows.Forms.TextBox()
        Me.txtSerNum = New System.Windows.Forms.TextBox()
        Me.txtTyp = New System.Windows.Forms.TextBox()
        Me.txtHersteller = New System.Windows.Forms.TextBox()
        Me.lblPrüfer = New System.Windows.Forms.Label()
        Me.lblZugkraft = New System.Windows.Forms.Label()
        Me.lblSerNum = New System.Windows.Forms.Label()
        Me.lblTyp = New System.Windows.Forms.Label()
        Me.lblHersteller = New System.Windows.Forms.Label()
        Me.lblBezeichnung1 = New System.Windows.Forms.Label()
        Me.cmdStart = New System.Windows.Forms.Button()
        Me.cmdStop = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmdNeuePrüefung = New System.Windows.Forms.Button()
        Me.lblAblauf = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmdForstZug = New System.Windows.Forms.Button()
        Me.cmdForstSicht = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblDisplay = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblBezeichnung2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Connect
        '
        Me.Button_Connect.Location = New System.Drawing.Point(163, 18)
        Me.Button_Connect.Name = "Button_Connect"
        Me.Button_Connect.Size = New System.Drawing.Size(80, 24)
        Me.Button_Connect.TabIndex = 0
        Me.Button_Connect.Text = "Verbinden"
        Me.Button_Connect.UseVisualStyleBackColor = True
        '
        'Button_Disconnect
        '
        Me.Button_Disconnect.Location = New System.Drawing.Point(261, 19)
        Me.Button_Disconnect.Name = "Button_Disconnect"
        Me.Button_Disconnect.Size = New System.Drawing.Size(80, 24)
        Me.Button_Disconnect.TabIndex = 1
        Me.Button_Disconnect.Text = "Trennen"
        Me.Button_Disconnect.UseVisualStyleBackColor = True
        '
        'ComboBox_Comport
        '
        Me.ComboBox_Comport.FormattingEnabled = True
        Me.ComboBox_Comport.Location = New System.Drawing.Point(14, 18)
        Me.ComboBox_Comport.Name = "ComboBox_Comport"
        Me.ComboBox_Comport.Size = New System.Drawing.Size(127, 21)
        Me.ComboBox_Comport.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox_Comport)
        Me.GroupBox1.Controls.Add(Me.Button_Disconnect)
        Me.GroupBox1.Controls.Add(Me.Button_Connect)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 560)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(357, 52)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Schnittstelle"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.EinstellungenToolStripMenuItem, Me.InfoToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(856, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeueDateiToolStripMenuItem, Me.OeffnenToolStripMenuItem, Me.SpeichernToolStripMenuItem, Me.ToolStripSeparator1, Me.BeendenToolStripMenuItem1})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'NeueDateiToolStripMenuItem
        '
        Me.NeueDateiToolStripMenuItem.Name = "NeueDateiToolStripMenuItem"
        Me.NeueDateiToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.NeueDateiToolStripMenuItem.Text = "Neue Prüfung"
        '
        'OeffnenToolStripMenuItem
        '
        Me.OeffnenToolStripMenuItem.Name = "OeffnenToolStripMenuItem"
        Me.OeffnenToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.OeffnenToolStripMenuItem.Text = "Öffnen"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'BeendenToolStripMenuItem1
        '
        Me.BeendenToolStripMenuItem1.Name = "BeendenToolStripMenuItem1"
        Me.BeendenToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.BeendenToolStripMenuItem1.Text = "Beenden"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstalationspfadToolStripMenuItem, Me.DruckeinstellungenToolStripMenuItem, Me.ServicedatenToolStripMenuItem})
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'InstalationspfadToolStripMenuItem
        '
        Me.InstalationspfadToolStripMenuItem.Name = "InstalationspfadToolStripMenuItem"
        Me.InstalationspfadToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.InstalationspfadToolStripMenuItem.Text = "Vorgaben"
        '
        'DruckeinstellungenToolStripMenuItem
        '
        Me.DruckeinstellungenToolStripMenuItem.Name = "DruckeinstellungenToolStripMenuItem"
        Me.DruckeinstellungenToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.DruckeinstellungenToolStripMenuItem.Text = "Druckeinstellungen"
        '
        'ServicedatenToolStripMenuItem
        '
        Me.ServicedatenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserModeToolStripMenuItem, Me.KalModeToolStripMenuItem})
        Me.ServicedatenToolStripMenuItem.Name = "ServicedatenToolStripMenuItem"
        Me.ServicedatenToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ServicedatenToolStripMenuItem.Text = "Service"
        '
        'UserModeToolStripMenuItem
        '
        Me.UserModeToolStripMenuItem.Name = "UserModeToolStripMenuItem"
        Me.UserModeToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.UserModeToolStripMenuItem.Text = "UserMode"
        '
        'KalModeToolStripMenuItem
        '
        Me.KalModeToolStripMenuItem.Name = "KalModeToolStripMenuItem"
        Me.KalModeToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.KalModeToolStripMenuItem.Text = "KalMode"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BedienungsanleitungToolStripMenuItem, Me.ServiceadresseToolStripMenuItem, Me.VersionToolStripMenuItem1, Me.VorschriftenToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'BedienungsanleitungToolStripMenuItem
        '
        Me.BedienungsanleitungToolStripMenuItem.Name = "BedienungsanleitungToolStripMenuItem"
        Me.BedienungsanleitungToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.BedienungsanleitungToolStripMenuItem.Text = "Betriebsanleitung"
        '
        'ServiceadresseToolStripMenuItem
        '
        Me.ServiceadresseToolStripMenuItem.Name = "ServiceadresseToolStripMenuItem"
        Me.ServiceadresseToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ServiceadresseToolStripMenuItem.Text = "Serviceadresse"
        '
        'VersionToolStripMenuItem1
        '
        Me.VersionToolStripMenuItem1.Name = "VersionToolStripMenuItem1"
        Me.VersionToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.VersionToolStripMenuItem1.Text = "Systeminfo"
        '
        'VorschriftenToolStripMenuItem
        '
        Me.VorschriftenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DGUV54ToolStripMenuItem})
        Me.VorschriftenToolStripMenuItem.Name = "VorschriftenToolStripMenuItem"
        Me.VorschriftenToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.VorschriftenToolStripMenuItem.Text = "Vorschriften"
        '
        'DGUV54ToolStripMenuItem
        '
        Me.DGUV54ToolStripMenuItem.Name = "DGUV54ToolStripMenuItem"
        Me.DGUV54ToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.DGUV54ToolStripMenuItem.Text = "DGUV V54"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stalblDatum, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel1, Me.staLabel2, Me.staPrgBar, Me.ToolStripStatusLabel3, Me.staLabel4, Me.ToolStripStatusLabel4, Me.lblRsStatus, Me.ToolStripStatusLabel5, Me.lblAutoHand})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 665)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(856, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stalblDatum
        '
        Me.stalblDatum.AutoSize = False
        Me.stalblDatum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.stalblDatum.Name = "stalblDatum"
        Me.stalblDatum.RightToLeftAutoMirrorImage = True
        Me.stalblDatum.Size = New System.Drawing.Size(60, 17)
        Me.stalblDatum.Text = "Datum"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel2.Text = "     "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(62, 17)
        Me.ToolStripStatusLabel1.Text = "Prüfzeit:    "
        '
        'staLabel2
        '
        Me.staLabel2.Name = "staLabel2"
        Me.staLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'staPrgBar
        '
        Me.staPrgBar.Maximum = 60
        Me.staPrgBar.Name = "staPrgBar"
        Me.staPrgBar.Size = New System.Drawing.Size(120, 16)
        Me.staPrgBar.Step = 1
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Green
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(34, 17)
        Me.ToolStripStatusLabel3.Text = "   sta:"
        '
        'staLabel4
        '
        Me.staLabel4.ForeColor = System.Drawing.Color.Green
        Me.staLabel4.Name = "staLabel4"
        Me.staLabel4.Size = New System.Drawing.Size(19, 17)
        Me.staLabel4.Text = "  0"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel4.Text = "     "
        '
        'lblRsStatus
        '
        Me.lblRsStatus.ForeColor = System.Drawing.Color.Blue
        Me.lblRsStatus.Name = "lblRsStatus"
        Me.lblRsStatus.Size = New System.Drawing.Size(19, 17)
        Me.lblRsStatus.Text = "  0"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.AutoSize = False
        Me.ToolStripStatusLabel5.AutoToolTip = True
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(22, 17)
        '
        'lblAutoHand
        '
        Me.lblAutoHand.AutoSize = False
        Me.lblAutoHand.Name = "lblAutoHand"
        Me.lblAutoHand.Size = New System.Drawing.Size(40, 17)
        Me.lblAutoHand.Text = "Hand"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPlzOrt)
        Me.GroupBox2.Controls.Add(Me.txtStraße)
        Me.GroupBox2.Controls.Add(Me.txtVorname)
        Me.GroupBox2.Controls.Add(Me.txtName)
        Me.GroupBox2.Controls.Add(Me.lblPlzOrt)
        Me.GroupBox2.Controls.Add(Me.lblStraße)
        Me.GroupBox2.Controls.Add(Me.lblVorname)
        Me.GroupBox2.Controls.Add(Me.lblName)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 157)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(357, 150)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Kundendaten"
        '
        'txtPlzOrt
        '
        Me.txtPlzOrt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPlzOrt.Location = New System.Drawing.Point(100, 113)
        Me.txtPlzOrt.Name = "txtPlzOrt"
        Me.txtPlzOrt.Size = New System.Drawing.Size(245, 20)
        Me.txtPlzOrt.TabIndex = 7
        '
        'txtStraße
        '
        Me.txtStraße.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtStraße.Location = New System.Drawing.Point(100, 83)
        Me.txtStraße.Name = "txtStraße"
        Me.txtStraße.Size = New System.Drawing.Size(245, 20)
        Me.txtStraße.TabIndex = 6
        '
        'txtVorname
        '
        Me.txtVorname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtVorname.Location = New System.Drawing.Point(100, 53)
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Size = New System.Drawing.Size(245, 20)
        Me.txtVorname.TabIndex = 5
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtName.ForeColor = System.Drawing.Color.Black
        Me.txtName.Location = New System.Drawing.Point(100, 23)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(245, 20)
        Me.txtName.TabIndex = 4
        '
        'lblPlzOrt
        '
        Me.lblPlzOrt.AutoSize = True
        Me.lblPlzOrt.Location = New System.Drawing.Point(9, 113)
        Me.lblPlzOrt.Name = "lblPlzOrt"
        Me.lblPlzOrt.Size = New System.Drawing.Size(43, 13)
        Me.lblPlzOrt.TabIndex = 3
        Me.lblPlzOrt.Text = "Plz/Ort:"
        '
        'lblStraße
        '
        Me.lblStraße.AutoSize = True
        Me.lblStraße.Location = New System.Drawing.Point(9, 83)
        Me.lblStraße.Name = "lblStraße"
        Me.lblStraße.Size = New System.Drawing.Size(41, 13)
        Me.lblStraße.TabIndex = 2
        Me.lblStraße.Text = "Straße:"
        '
        'lblVorname
        '
        Me.lblVorname.AutoSize = True
        Me.lblVorname.Location = New System.Drawing.Point(9, 53)
        Me.lblVorname.Name = "lblVorname"
        Me.lblVorname.Size = New System.Drawing.Size(52, 13)
        Me.lblVorname.TabIndex = 1
        Me.lblVorname.Text = "Vorname:"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(9, 23)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(42, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name°:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtPruefDatum)
        Me.GroupBox3.Controls.Add(Me.lblPruefDatum)
        Me.GroupBox3.Controls.Add(Me.txtPrüfer)
        Me.GroupBox3.Controls.Add(Me.txtZugkraft)
        Me.GroupBox3.Controls.Add(Me.txtSerNum)
        Me.GroupBox3.Controls.Add(Me.txtTyp)
        Me.GroupBox3.Controls.Add(Me.txtHersteller)
        Me.GroupBox3.Controls.Add(Me.lblPrüfer)
        Me.GroupBox3.Controls.Add(Me.lblZugkraft)
        Me.GroupBox3.Controls.Add(Me.lblSerNum)
        Me.GroupBox3.Controls.Add(Me.lblTyp)
        Me.GroupBox3.Controls.Add(Me.lblHersteller)
        Me.GroupBox3.Location = New System.Drawing.Point(19, 332)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(357, 210)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Technische Daten"
        '
        'txtPruefDatum
        '
        Me.txtPruefDatum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPruefDatum.Location = New System.Drawing.Point(96, 175)
        Me.txtPruefDatum.Name = "txtPruefDatum"
        Me.txtPruefDatum.Size = New System.Drawing.Size(245, 20)
        Me.txtPruefDatum.TabIndex = 15
        '
        'lblPruefDatum
        '
        Me.lblPruefDatum.AutoSize = True
        Me.lblPruefDatum.Location = New System.Drawing.Point(9, 175)
        Me.lblPruefDatum.Name = "lblPruefDatum"
        Me.lblPruefDatum.Size = New System.Drawing.Size(58, 13)
        Me.lblPruefDatum.TabIndex = 14
        Me.lblPruefDatum.Text = "Prüfdatum:"
        '
        'txtPrüfer
        '
        Me.txtPrüfer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPrüfer.Location = New System.Drawing.Point(96, 145)
        Me.txtPrüfer.Name = "txtPrüfer"
        Me.txtPrüfer.Size = New System.Drawing.Size(245, 20)
        Me.txtPrüfer.TabIndex = 13
        '
        'txtZugkraft
        '
        Me.txtZugkraft.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZugkraft.Location = New System.Drawing.Point(96, 115)
        Me.txtZugkraft.Name = "txtZugkraft"
        Me.txtZugkraft.Size = New System.Drawing.Size(245, 20)
        Me.txtZugkraft.TabIndex = 12
        '
        'txtSerNum
        '
        Me.txtSerNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSerNum.Location = New System.Drawing.Point(96, 85)
        Me.txtSerNum.Name = "txtSerNum"
        Me.txtSerNum.Size = New System.Drawing.Size(245, 20)
        Me.txtSerNum.TabIndex = 11
        '
        'txtTyp
        '
        Me.txtTyp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTyp.Location = New System.Drawing.Point(96, 55)
        Me.txtTyp.Name = "txtTyp"
        Me.txtTyp.Size = New System.Drawing.Size(245, 20)
        Me.txtTyp.TabIndex = 10
        '
        'txtHersteller
        '
        Me.txtHersteller.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtHersteller.Location = New System.Drawing.Point(96, 25)
        Me.txtHersteller.Name = "txtHersteller"
        Me.txtHersteller.Size = New System.Drawing.Size(245, 20)
        Me.txtHersteller.TabIndex = 9
        '
        'lblPrüfer
        '
        Me.lblPrüfer.AutoSize = True
        Me.lblPrüfer.Location = New System.Drawing.Point(9, 145)
        Me.lblPrüfer.Name = "lblPrüfer"
        Me.lblPrüfer.Size = New System.Drawing.Size(38, 13)
        Me.lblPrüfer.TabIndex = 8
        Me.lblPrüfer.Text = "Prüfer:"
        '
        'lblZugkraft
        '
        Me.lblZugkraft.AutoSize = True
        Me.lblZugkraft.Location = New System.Drawing.Point(9, 115)
        Me.lblZugkraft.Name = "lblZugkraft"
        Me.lblZugkraft.Size = New System.Drawing.Size(77, 13)
        Me.lblZugkraft.TabIndex = 7
        Me.lblZugkraft.Text = "Zugkraft (kN)°:"
        '
        'lblSerNum
        '
        Me.lblSerNum.AutoSize = True
        Me.lblSerNum.Location = New System.Drawing.Point(9, 85)
        Me.lblSerNum.Name = "lblSerNum"
        Me.lblSerNum.Size = New System.Drawing.Size(71, 13)
        Me.lblSerNum.TabIndex = 6
        Me.lblSerNum.Text = "Ser.-Nummer:"
        '
        'lblTyp
        '
        Me.lblTyp.AutoSize = True
        Me.lblTyp.Location = New System.Drawing.Point(9, 55)
        Me.lblTyp.Name = "lblTyp"
        Me.lblTyp.Size = New System.Drawing.Size(28, 13)
        Me.lblTyp.TabIndex = 5
        Me.lblTyp.Text = "Typ:"
        '
        'lblHersteller
        '
        Me.lblHersteller.AutoSize = True
        Me.lblHersteller.Location = New System.Drawing.Point(9, 25)
        Me.lblHersteller.Name = "lblHersteller"
        Me.lblHersteller.Size = New System.Drawing.Size(54, 13)
        Me.lblHersteller.TabIndex = 4
        Me.lblHersteller.Text = "Hersteller:"
        '
        'lblBezeichnung1
        '
        Me.lblBezeichnung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBezeichnung1.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblBezeichnung1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBezeichnung1.Location = New System.Drawing.Point(22, 48)
        Me.lblBezeichnung1.Name = "lblBezeichnung1"
        Me.lblBezeichnung1.Size = New System.Drawing.Size(354, 45)
        Me.lblBezeichnung1.TabIndex = 8
        Me.lblBezeichnung1.Text = "ROPO-CHECK100"
        '
        'cmdStart
        '
        Me.cmdStart.BackColor = System.Drawing.Color.LimeGreen
        Me.cmdStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStart.ForeColor = System.Drawing.Color.White
        Me.cmdStart.Location = New System.Drawing.Point(17, 25)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(130, 45)
        Me.cmdStart.TabIndex = 9
        Me.cmdStart.Text = "S T A R T"
        Me.cmdStart.UseVisualStyleBackColor = False
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStop.ForeColor = System.Drawing.Color.White
        Me.cmdStop.Location = New System.Drawing.Point(153, 25)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(130, 45)
        Me.cmdStop.TabIndex = 12
        Me.cmdStop.Text = "Abbrechen"
        Me.cmdStop.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdNeuePrüefung)
        Me.GroupBox5.Controls.Add(Me.lblAblauf)
        Me.GroupBox5.Controls.Add(Me.cmdStop)
        Me.GroupBox5.Controls.Add(Me.cmdStart)
        Me.GroupBox5.Location = New System.Drawing.Point(395, 157)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(442, 281)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Prüfung"
        '
        'cmdNeuePrüefung
        '
        Me.cmdNeuePrüefung.BackColor = System.Drawing.Color.CornflowerBlue
        Me.cmdNeuePrüefung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNeuePrüefung.ForeColor = System.Drawing.Color.White
        Me.cmdNeuePrüefung.Location = New System.Drawing.Point(289, 25)
        Me.cmdNeuePrüefung.Name = "cmdNeuePrüefung"
        Me.cmdNeuePrüefung.Size = New System.Drawing.Size(130, 45)
        Me.cmdNeuePrüefung.TabIndex = 17
        Me.cmdNeuePrüefung.Text = "neue" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prüfung"
        Me.cmdNeuePrüefung.UseVisualStyleBackColor = False
        '
        'lblAblauf
        '
        Me.lblAblauf.BackColor = System.Drawing.Color.White
        Me.lblAblauf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAblauf.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAblauf.Location = New System.Drawing.Point(17, 87)
        Me.lblAblauf.Name = "lblAblauf"
        Me.lblAblauf.Size = New System.Drawing.Size(402, 171)
        Me.lblAblauf.TabIndex = 16
        Me.lblAblauf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TabControl1)
        Me.GroupBox4.Location = New System.Drawing.Point(395, 455)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(442, 157)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Prüfgeräte - Auswahl"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(17, 26)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(402, 117)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.cmdForstZug)
        Me.TabPage1.Controls.Add(Me.cmdForstSicht)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(394, 91)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Forstseilwinde"
        '
        'cmdForstZug
        '
        Me.cmdForstZug.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdForstZug.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdForstZug.ForeColor = System.Drawing.Color.Maroon
        Me.cmdForstZug.Location = New System.Drawing.Point(200, 20)
        Me.cmdForstZug.Name = "cmdForstZug"
        Me.cmdForstZug.Size = New System.Drawing.Size(170, 50)
        Me.cmdForstZug.TabIndex = 1
        Me.cmdForstZug.Text = "Zugprüfung"
        Me.cmdForstZug.UseVisualStyleBackColor = False
        '
        'cmdForstSicht
        '
        Me.cmdForstSicht.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdForstSicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdForstSicht.ForeColor = System.Drawing.Color.Maroon
        Me.cmdForstSicht.Location = New System.Drawing.Point(15, 20)
        Me.cmdForstSicht.Name = "cmdForstSicht"
        Me.cmdForstSicht.Size = New System.Drawing.Size(170, 50)
        Me.cmdForstSicht.TabIndex = 0
        Me.cmdForstSicht.Text = "Sichtprüfung"
        Me.cmdForstSicht.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(394, 91)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Zuggeräte"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(80, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "OPTION"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(394, 91)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Kran"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(140, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "OPTION"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(394, 91)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Stapler"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.Stapler1
        Me.PictureBox1.Location = New System.Drawing.Point(195, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(90, 81)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(80, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 25)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "OPTION"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(394, 91)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Bergewinde"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(167, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 25)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "OPTION"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(394, 91)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Universal"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(167, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 25)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "OPTION"
        '
        'lblDisplay
        '
        Me.lblDisplay.BackColor = System.Drawing.Color.DarkGreen
        Me.lblDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplay.ForeColor = System.Drawing.Color.GreenYellow
        Me.lblDisplay.Location = New System.Drawing.Point(17, 20)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(330, 75)
        Me.lblDisplay.TabIndex = 16
        Me.lblDisplay.Text = "0"
        Me.lblDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.lblDisplay)
        Me.GroupBox6.Location = New System.Drawing.Point(395, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(442, 105)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Waagenanzeige"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(353, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 55)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "kg"
        '
        'lblBezeichnung2
        '
        Me.lblBezeichnung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBezeichnung2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblBezeichnung2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBezeichnung2.Location = New System.Drawing.Point(22, 90)
        Me.lblBezeichnung2.Name = "lblBezeichnung2"
        Me.lblBezeichnung2.Size = New System.Drawing.Size(354, 45)
        Me.lblBezeichnung2.TabIndex = 18
        Me.lblBezeichnung2.Text = "Forstseilwinde"
        '
        'Haupt01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(856, 687)
        Me.Controls.Add(Me.lblBezeichnung2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.lblBezeichnung1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Haupt01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ELTENIA-SWPG 7.0.0"
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Wait As System.Windows.Forms.Timer
    Friend WithEvents Button_Connect As System.Windows.Forms.Button
    Friend WithEvents Button_Disconnect As System.Windows.Forms.Button
    Friend WithEvents ComboBox_Comport As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OeffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stalblDatum As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPlzOrt As System.Windows.Forms.TextBox
    Friend WithEvents txtStraße As System.Windows.Forms.TextBox
    Friend WithEvents txtVorname As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblPlzOrt As System.Windows.Forms.Label
    Friend WithEvents lblStraße As System.Windows.Forms.Label
    Friend WithEvents lblVorname As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTyp As System.Windows.Forms.Label
    Friend WithEvents lblHersteller As System.Windows.Forms.Label
    Friend WithEvents lblPrüfer As System.Windows.Forms.Label
    Friend WithEvents lblZugkraft As System.Windows.Forms.Label
    Friend WithEvents lblSerNum As System.Windows.Forms.Label
    Friend WithEvents txtPrüfer As System.Windows.Forms.TextBox
    Friend WithEvents txtZugkraft As System.Windows.Forms.TextBox
    Friend WithEvents txtSerNum As System.Windows.Forms.TextBox
    Friend WithEvents txtTyp As System.Windows.Forms.TextBox
    Friend WithEvents txtHersteller As System.Windows.Forms.TextBox
    Friend WithEvents lblBezeichnung1 As System.Windows.Forms.Label
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staPrgBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents VersionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BedienungsanleitungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServiceadresseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents staLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblAblauf As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblRsStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents VorschriftenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DGUV54ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeueDateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstalationspfadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckeinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtPruefDatum As System.Windows.Forms.TextBox
    Friend WithEvents lblPruefDatum As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents cmdForstZug As System.Windows.Forms.Button
    Friend WithEvents cmdForstSicht As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblDisplay As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblBezeichnung2 As System.Windows.Forms.Label
    Friend WithEvents cmdNeuePrüefung As System.Windows.Forms.Button
    Friend WithEvents ServicedatenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblAutoHand As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UserModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KalModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
