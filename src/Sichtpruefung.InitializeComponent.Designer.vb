Partial Class Sichtpruefung

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sichtpruefung))
        Me.lblSpBezeichnung1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblSpDatum = New System.Windows.Forms.Label()
        Me.lblSpSerNum = New System.Windows.Forms.Label()
        Me.lblSpTyp = New System.Windows.Forms.Label()
        Me.lblSpName = New System.Windows.Forms.Label()
        Me.lblDatum = New System.Windows.Forms.Label()
        Me.lblSerNum = New System.Windows.Forms.Label()
        Me.lblTyp = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tabSichtprüfung = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.opt1_06 = New System.Windows.Forms.RadioButton()
        Me.opt1_05 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.opt1_04 = New System.Windows.Forms.RadioButton()
        Me.opt1_03 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.opt1_02 = New System.Windows.Forms.RadioButton()
        Me.opt1_01 = New System.Windows.Forms.RadioButton()
        Me.lbl1_01 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.opt2_12 = New System.Windows.Forms.RadioButton()
        Me.opt2_11 = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.opt2_10 = New System.Windows.Forms.RadioButton()
        Me.opt2_09 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.opt2_08 = New System.Windows.Forms.RadioButton()
        Me.opt2_07 = New System.Windows.Forms.RadioButton()
        Me.lbl2_02 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.opt2_06 = New System.Windows.Forms.RadioButton()
        Me.opt2_05 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.opt2_04 = New System.Windows.Forms.RadioButton()
        Me.opt2_03 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.opt2_02 = New System.Windows.Forms.RadioButton()
        Me.opt2_01 = New System.Windows.Forms.RadioButton()
        Me.lbl2_01 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.opt3_04 = New System.Windows.Forms.RadioButton()
        Me.opt3_03 = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.opt3_02 = New System.Windows.Forms.RadioButton()
        Me.opt3_01 = New System.Windows.Forms.RadioButton()
        Me.lbl3_01 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.opt4_16 = New System.Windows.Forms.RadioButton()
        Me.opt4_15 = New System.Windows.Forms.RadioButton()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.opt4_14 = New System.Windows.Forms.RadioButton()
        Me.opt4_13 = New System.Windows.Forms.RadioButton()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.opt4_12 = New System.Windows.Forms.RadioButton()
        Me.opt4_11 = New System.Windows.Forms.RadioButton()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.opt4_10 = New System.Windows.Forms.RadioButton()
        Me.opt4_09 = New System.Windows.Forms.RadioButton()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.opt4_08 = New System.Windows.Forms.RadioButton()
        Me.opt4_07 = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.opt4_06 = New System.Windows.Forms.RadioButton()
        Me.opt4_05 = New System.Windows.Forms.RadioButton()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.opt4_04 = New System.Windows.Forms.RadioButton()
        Me.opt4_03 = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.opt4_02 = New System.Windows.Forms.RadioButton()
        Me.opt4_01 = New System.Windows.Forms.RadioButton()
        Me.lbl4_03 = New System.Windows.Forms.Label()
        Me.lbl4_02 = New System.Windows.Forms.Label()
        Me.lbl4_01 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.opt5_28 = New System.Windows.Forms.RadioButton()
        Me.opt5_27 = New System.Windows.Forms.RadioButton()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.opt5_26 = New System.Windows.Forms.RadioButton()
        Me.opt5_25 = New System.Windows.Forms.RadioButton()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.opt5_24 = New System.Windows.Forms.RadioButton()
        Me.opt5_23 = New System.Windows.Forms.RadioButton()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.opt5_22 = New System.Windows.Forms.RadioButton()
        Me.opt5_21 = New System.Windows.Forms.RadioButton()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.opt5_20 = New System.Windows.Forms.RadioButton()
        Me.opt5_19 = New System.Windows.Forms.RadioButton()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.opt5_18 = New System.Windows.Forms.RadioButton()
        Me.opt5_17 = New System.Windows.Forms.RadioButton()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.opt5_16 = New System.Windows.Forms.RadioButton()
        Me.opt5_15 = New System.Windows.Forms.RadioButton()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.opt5_14 = New System.Windows.Forms.RadioButton()
        Me.opt5_13 = New System.Windows.Forms.RadioButton()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.opt5_12 = New System.Windows.Forms.RadioButton()
        Me.opt5_11 = New System.Windows.Forms.RadioButton()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.opt5_10 = New System.Windows.Forms.RadioButton()
        Me.opt5_09 = New System.Windows.Forms.RadioButton()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.opt5_08 = New System.Windows.Forms.RadioButton()
        Me.opt5_07 = New System.Windows.Forms.RadioButton()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.opt5_06 = New System.Windows.Forms.RadioButton()
        Me.opt5_05 = New System.Windows.Forms.RadioButton()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.opt5_04 = New System.Windows.Forms.RadioButton()
        Me.opt5_03 = New System.Windows.Forms.RadioButton()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.opt5_02 = New System.Windows.Forms.RadioButton()
        Me.opt5_01 = New System.Windows.Forms.RadioButton()
        Me.lbl5_03 = New System.Windows.Forms.Label()
        Me.lbl5_02 = New System.Windows.Forms.Label()
        Me.lbl5_01 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.lbl6_05 = New System.Windows.Forms.Label()
        Me.lbl6_03 = New System.Windows.Forms.Label()
        Me.lbl6_02 = New System.Windows.Forms.Label()
        Me.lstDraht = New System.Windows.Forms.ListBox()
        Me.lbl6_04 = New System.Windows.Forms.Label()
        Me.cmd6_02 = New System.Windows.Forms.Button()
        Me.cmd6_01 = New System.Windows.Forms.Button()
        Me.lstSeil = New System.Windows.Forms.ListBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.opt6_10 = New System.Windows.Forms.RadioButton()
        Me.opt6_09 = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.opt6_08 = New System.Windows.Forms.RadioButton()
        Me.opt6_07 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.opt6_06 = New System.Windows.Forms.RadioButton()
        Me.opt6_05 = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.opt6_04 = New System.Windows.Forms.RadioButton()
        Me.opt6_03 = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.opt6_02 = New System.Windows.Forms.RadioButton()
        Me.opt6_01 = New System.Windows.Forms.RadioButton()
        Me.lbl6_01 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.lbl7_02 = New System.Windows.Forms.Label()
        Me.lbl7_01 = New System.Windows.Forms.Label()
        Me.cmd7_01 = New System.Windows.Forms.Button()
        Me.lstHaken = New System.Windows.Forms.ListBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.opt7_02 = New System.Windows.Forms.RadioButton()
        Me.opt7_01 = New System.Windows.Forms.RadioButton()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.txt8_04 = New System.Windows.Forms.TextBox()
        Me.txt8_03 = New System.Windows.Forms.TextBox()
        Me.txt8_02 = New System.Windows.Forms.TextBox()
        Me.txt8_01 = New System.Windows.Forms.TextBox()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.cmd8_01 = New System.Windows.Forms.Button()
        Me.lstMangel = New System.Windows.Forms.ListBox()
        Me.lbl0_01 = New System.Windows.Forms.Label()
        Me.opt0_01 = New System.Windows.Forms.RadioButton()
        Me.opt0_02 = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FormularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.tabSichtprüfung.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSpBezeichnung1
        '
        Me.lblSpBezeichnung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpBezeichnung1.Location = New System.Drawing.Point(30, 25)
        Me.lblSpBezeichnung1.Name = "lblSpBezeichnung1"
        Me.lblSpBezeichnung1.Size = New System.Drawing.Size(554, 25)
        Me.lblSpBezeichnung1.TabIndex = 14
        Me.lblSpBezeichnung1.Text = "Windenprüfung nach DGUV V54, Forstseilwinde"
        Me.lblSpBezeichnung1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.lblSpDatum)
        Me.GroupBox1.Controls.Add(Me.lblSpSerNum)
        Me.GroupBox1.Controls.Add(Me.lblSpTyp)
        Me.GroupBox1.Controls.Add(Me.lblSpName)
        Me.GroupBox1.Controls.Add(Me.lblDatum)
        Me.GroupBox1.Controls.Add(Me.lblSerNum)
        Me.GroupBox1.Controls.Add(Me.lblTyp)
        Me.GroupBox1.Controls.Add(Me.lblName)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(33, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 110)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kundendaten"
        '
        'lblSpDatum
        '
        Me.lblSpDatum.BackColor = System.Drawing.SystemColors.Info
        Me.lblSpDatum.Location = New System.Drawing.Point(100, 83)
        Me.lblSpDatum.Name = "lblSpDatum"
        Me.lblSpDatum.Size = New System.Drawing.Size(200, 15)
        Me.lblSpDatum.TabIndex = 15
        '
        'lblSpSerNum
        '
        Me.lblSpSerNum.BackColor = System.Drawing.SystemColors.Info
        Me.lblSpSerNum.Location = New System.Drawing.Point(100, 63)
        Me.lblSpSerNum.Name = "lblSpSerNum"
        Me.lblSpSerNum.Size = New System.Drawing.Size(200, 15)
        Me.lblSpSerNum.TabIndex = 14
        '
        'lblSpTyp
        '
        Me.lblSpTyp.BackColor = System.Drawing.SystemColors.Info
        Me.lblSpTyp.Location = New System.Drawing.Point(100, 43)
        Me.lblSpTyp.Name = "lblSpTyp"
        Me.lblSpTyp.Size = New System.Drawing.Size(200, 15)
        Me.lblSpTyp.TabIndex = 13
        '
        'lblSpName
        '
        Me.lblSpName.BackColor = System.Drawing.SystemColors.Info
        Me.lblSpName.Location = New System.Drawing.Point(100, 23)
        Me.lblSpName.Name = "lblSpName"
        Me.lblSpName.Size = New System.Drawing.Size(200, 15)
        Me.lblSpName.TabIndex = 12
        '
        'lblDatum
        '
        Me.lblDatum.AutoSize = True
        Me.lblDatum.Location = New System.Drawing.Point(9, 83)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(58, 13)
        Me.lblDatum.TabIndex = 3
        Me.lblDatum.Text = "Prüfdatum:"
        '
        'lblSerNum
        '
        Me.lblSerNum.AutoSize = True
        Me.lblSerNum.Location = New System.Drawing.Point(9, 63)
        Me.lblSerNum.Name = "lblSerNum"
        Me.lblSerNum.Size = New System.Drawing.Size(71, 13)
        Me.lblSerNum.TabIndex = 2
        Me.lblSerNum.Text = "Ser.-Nummer:"
        '
        'lblTyp
        '
        Me.lblTyp.AutoSize = True
        Me.lblTyp.Location = New System.Drawing.Point(9, 43)
        Me.lblTyp.Name = "lblTyp"
        Me.lblTyp.Size = New System.Drawing.Size(28, 13)
        Me.lblTyp.TabIndex = 1
        Me.lblTyp.Text = "Typ:"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(9, 23)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name:"
        '
        'tabSichtprüfung
        '
        Me.tabSichtprüfung.Controls.Add(Me.TabPage1)
        Me.tabSichtprüfung.Controls.Add(Me.TabPage2)
        Me.tabSichtprüfung.Controls.Add(Me.TabPage3)
        Me.tabSichtprüfung.Controls.Add(Me.TabPage4)
        Me.tabSichtprüfung.Controls.Add(Me.TabPage5)
        Me.tabSichtprüfung.Controls.Add(Me.TabPage6)
        Me.tabSichtprüfung.Controls.Add(Me.TabPage7)
        Me.tabSichtprüfung.Controls.Add(Me.TabPage8)
        Me.tabSichtprüfung.Location = New System.Drawing.Point(33, 213)
        Me.tabSichtprüfung.Name = "tabSichtprüfung"
        Me.tabSichtprüfung.SelectedIndex = 0
        Me.tabSichtprüfung.Size = New System.Drawing.Size(828, 420)
        Me.tabSichtprüfung.TabIndex = 18
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.lbl1_01)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(820, 394)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1. Kennzeichnung"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.opt1_06)
        Me.GroupBox4.Controls.Add(Me.opt1_05)
        Me.GroupBox4.Location = New System.Drawing.Point(270, 190)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(320, 55)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Erkennbarkeit"
        '
        'opt1_06
        '
        Me.opt1_06.AutoSize = True
        Me.opt1_06.Location = New System.Drawing.Point(240, 20)
        Me.opt1_06.Name = "opt1_06"
        Me.opt1_06.Size = New System.Drawing.Size(60, 17)
        Me.opt1_06.TabIndex = 1
        Me.opt1_06.TabStop = True
        Me.opt1_06.Text = "Mangel"
        Me.opt1_06.UseVisualStyleBackColor = True
        '
        'opt1_05
        '
        Me.opt1_05.AutoSize = True
        Me.opt1_05.Location = New System.Drawing.Point(120, 20)
        Me.opt1_05.Name = "opt1_05"
        Me.opt1_05.Size = New System.Drawing.Size(77, 17)
        Me.opt1_05.TabIndex = 0
        Me.opt1_05.TabStop = True
        Me.opt1_05.Text = "in Ordnung"
        Me.opt1_05.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.opt1_04)
        Me.GroupBox3.Controls.Add(Me.opt1_03)
        Me.GroupBox3.Location = New System.Drawing.Point(270, 120)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(320, 55)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dauerhaftigkeit"
        '
        'opt1_04
        '
        Me.opt1_04.AutoSize = True
        Me.opt1_04.Location = New System.Drawing.Point(240, 20)
        Me.opt1_04.Name = "opt1_04"
        Me.opt1_04.Size = New System.Drawing.Size(60, 17)
        Me.opt1_04.TabIndex = 1
        Me.opt1_04.TabStop = True
        Me.opt1_04.Text = "Mangel"
        Me.opt1_04.UseVisualStyleBackColor = True
        '
        'opt1_03
        '
        Me.opt1_03.AutoSize = True
        Me.opt1_03.Location = New System.Drawing.Point(120, 20)
        Me.opt1_03.Name = "opt1_03"
        Me.opt1_03.Size = New System.Drawing.Size(77, 17)
        Me.opt1_03.TabIndex = 0
        Me.opt1_03.TabStop = True
        Me.opt1_03.Text = "in Ordnung"
        Me.opt1_03.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.opt1_02)
        Me.GroupBox2.Controls.Add(Me.opt1_01)
        Me.GroupBox2.Location = New System.Drawing.Point(270, 50)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(320, 55)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vollständigkeit"
        '
        'opt1_02
        '
        Me.opt1_02.AutoSize = True
        Me.opt1_02.Location = New System.Drawing.Point(240, 20)
        Me.opt1_02.Name = "opt1_02"
        Me.opt1_02.Size = New System.Drawing.Size(60, 17)
        Me.opt1_02.TabIndex = 1
        Me.opt1_02.Text = "Mangel"
        Me.opt1_02.UseVisualStyleBackColor = True
        '
        'opt1_01
        '
        Me.opt1_01.AutoSize = True
        Me.opt1_01.Location = New System.Drawing.Point(120, 20)
        Me.opt1_01.Name = "opt1_01"
        Me.opt1_01.Size = New System.Drawing.Size(77, 17)
        Me.opt1_01.TabIndex = 0
        Me.opt1_01.Text = "in Ordnung"
        Me.opt1_01.UseVisualStyleBackColor = True
        '
        'lbl1_01
        '
        Me.lbl1_01.AutoSize = True
        Me.lbl1_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_01.Location = New System.Drawing.Point(50, 50)
        Me.lbl1_01.Name = "lbl1_01"
        Me.lbl1_01.Size = New System.Drawing.Size(104, 40)
        Me.lbl1_01.TabIndex = 0
        Me.lbl1_01.Text = "Fabrikschild" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hinweisschild"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.lbl2_02)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.lbl2_01)
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(820, 394)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2. Tragkonstruktion"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.opt2_12)
        Me.GroupBox8.Controls.Add(Me.opt2_11)
        Me.GroupBox8.Location = New System.Drawing.Point(370, 310)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Vollständigkeit"
        '
        'opt2_12
        '
        Me.opt2_12.AutoSize = True
        Me.opt2_12.Location = New System.Drawing.Point(240, 10)
        Me.opt2_12.Name = "opt2_12"
        Me.opt2_12.Size = New System.Drawing.Size(60, 17)
        Me.opt2_12.TabIndex = 1
        Me.opt2_12.TabStop = True
        Me.opt2_12.Text = "Mangel"
        Me.opt2_12.UseVisualStyleBackColor = True
        '
        'opt2_11
        '
        Me.opt2_11.AutoSize = True
        Me.opt2_11.Location = New System.Drawing.Point(120, 10)
        Me.opt2_11.Name = "opt2_11"
        Me.opt2_11.Size = New System.Drawing.Size(77, 17)
        Me.opt2_11.TabIndex = 0
        Me.opt2_11.TabStop = True
        Me.opt2_11.Text = "in Ordnung"
        Me.opt2_11.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.opt2_10)
        Me.GroupBox9.Controls.Add(Me.opt2_09)
        Me.GroupBox9.Location = New System.Drawing.Point(370, 260)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Zustand (Korrosion)"
        '
        'opt2_10
        '
        Me.opt2_10.AutoSize = True
        Me.opt2_10.Location = New System.Drawing.Point(240, 10)
        Me.opt2_10.Name = "opt2_10"
        Me.opt2_10.Size = New System.Drawing.Size(60, 17)
        Me.opt2_10.TabIndex = 1
        Me.opt2_10.TabStop = True
        Me.opt2_10.Text = "Mangel"
        Me.opt2_10.UseVisualStyleBackColor = True
        '
        'opt2_09
        '
        Me.opt2_09.AutoSize = True
        Me.opt2_09.Location = New System.Drawing.Point(120, 10)
        Me.opt2_09.Name = "opt2_09"
        Me.opt2_09.Size = New System.Drawing.Size(77, 17)
        Me.opt2_09.TabIndex = 0
        Me.opt2_09.TabStop = True
        Me.opt2_09.Text = "in Ordnung"
        Me.opt2_09.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.opt2_08)
        Me.GroupBox10.Controls.Add(Me.opt2_07)
        Me.GroupBox10.Location = New System.Drawing.Point(370, 210)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Befestigung"
        '
        'opt2_08
        '
        Me.opt2_08.AutoSize = True
        Me.opt2_08.Location = New System.Drawing.Point(240, 10)
        Me.opt2_08.Name = "opt2_08"
        Me.opt2_08.Size = New System.Drawing.Size(60, 17)
        Me.opt2_08.TabIndex = 1
        Me.opt2_08.TabStop = True
        Me.opt2_08.Text = "Mangel"
        Me.opt2_08.UseVisualStyleBackColor = True
        '
        'opt2_07
        '
        Me.opt2_07.AutoSize = True
        Me.opt2_07.Location = New System.Drawing.Point(120, 10)
        Me.opt2_07.Name = "opt2_07"
        Me.opt2_07.Size = New System.Drawing.Size(77, 17)
        Me.opt2_07.TabIndex = 0
        Me.opt2_07.TabStop = True
        Me.opt2_07.Text = "in Ordnung"
        Me.opt2_07.UseVisualStyleBackColor = True
        '
        'lbl2_02
        '
        Me.lbl2_02.AutoSize = True
        Me.lbl2_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_02.Location = New System.Drawing.Point(50, 210)
        Me.lbl2_02.Name = "lbl2_02"
        Me.lbl2_02.Size = New System.Drawing.Size(274, 60)
        Me.lbl2_02.TabIndex = 5
        Me.lbl2_02.Text = "Transportsicherung (Dreipunktanbau)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Befestigungseinrichtungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Abstel" & _
    "leinrichtung"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.opt2_06)
        Me.GroupBox7.Controls.Add(Me.opt2_05)
        Me.GroupBox7.Location = New System.Drawing.Point(370, 150)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Vollständigkeit"
        '
        'opt2_06
        '
        Me.opt2_06.AutoSize = True
        Me.opt2_06.Location = New System.Drawing.Point(240, 10)
        Me.opt2_06.Name = "opt2_06"
        Me.opt2_06.Size = New System.Drawing.Size(60, 17)
        Me.opt2_06.TabIndex = 1
        Me.opt2_06.TabStop = True
        Me.opt2_06.Text = "Mangel"
        Me.opt2_06.UseVisualStyleBackColor = True
        '
        'opt2_05
        '
        Me.opt2_05.AutoSize = True
        Me.opt2_05.Location = New System.Drawing.Point(120, 10)
        Me.opt2_05.Name = "opt2_05"
        Me.opt2_05.Size = New System.Drawing.Size(77, 17)
        Me.opt2_05.TabIndex = 0
        Me.opt2_05.TabStop = True
        Me.opt2_05.Text = "in Ordnung"
        Me.opt2_05.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.opt2_04)
        Me.GroupBox6.Controls.Add(Me.opt2_03)
        Me.GroupBox6.Location = New System.Drawing.Point(370, 100)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Zustand (Korrosion)"
        '
        'opt2_04
        '
        Me.opt2_04.AutoSize = True
        Me.opt2_04.Location = New System.Drawing.Point(240, 10)
        Me.opt2_04.Name = "opt2_04"
        Me.opt2_04.Size = New System.Drawing.Size(60, 17)
        Me.opt2_04.TabIndex = 1
        Me.opt2_04.TabStop = True
        Me.opt2_04.Text = "Mangel"
        Me.opt2_04.UseVisualStyleBackColor = True
        '
        'opt2_03
        '
        Me.opt2_03.AutoSize = True
        Me.opt2_03.Location = New System.Drawing.Point(120, 10)
        Me.opt2_03.Name = "opt2_03"
        Me.opt2_03.Size = New System.Drawing.Size(77, 17)
        Me.opt2_03.TabIndex = 0
        Me.opt2_03.TabStop = True
        Me.opt2_03.Text = "in Ordnung"
        Me.opt2_03.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.opt2_02)
        Me.GroupBox5.Controls.Add(Me.opt2_01)
        Me.GroupBox5.Location = New System.Drawing.Point(370, 50)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Befestigung"
        '
        'opt2_02
        '
        Me.opt2_02.AutoSize = True
        Me.opt2_02.Location = New System.Drawing.Point(240, 10)
        Me.opt2_02.Name = "opt2_02"
        Me.opt2_02.Size = New System.Drawing.Size(60, 17)
        Me.opt2_02.TabIndex = 1
        Me.opt2_02.TabStop = True
        Me.opt2_02.Text = "Mangel"
        Me.opt2_02.UseVisualStyleBackColor = True
        '
        'opt2_01
        '
        Me.opt2_01.AutoSize = True
        Me.opt2_01.Location = New System.Drawing.Point(120, 10)
        Me.opt2_01.Name = "opt2_01"
        Me.opt2_01.Size = New System.Drawing.Size(77, 17)
        Me.opt2_01.TabIndex = 0
        Me.opt2_01.TabStop = True
        Me.opt2_01.Text = "in Ordnung"
        Me.opt2_01.UseVisualStyleBackColor = True
        '
        'lbl2_01
        '
        Me.lbl2_01.AutoSize = True
        Me.lbl2_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_01.Location = New System.Drawing.Point(50, 50)
        Me.lbl2_01.Name = "lbl2_01"
        Me.lbl2_01.Size = New System.Drawing.Size(238, 60)
        Me.lbl2_01.TabIndex = 1
        Me.lbl2_01.Text = "Träge, Stäbe, Verbindungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aufhängungen von Geräten und" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Umlenkrollen"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.lbl3_01)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(820, 394)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3. Schutzeinrichtungen"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.opt3_04)
        Me.GroupBox17.Controls.Add(Me.opt3_03)
        Me.GroupBox17.Location = New System.Drawing.Point(370, 120)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(320, 55)
        Me.GroupBox17.TabIndex = 4
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Zustand"
        '
        'opt3_04
        '
        Me.opt3_04.AutoSize = True
        Me.opt3_04.Location = New System.Drawing.Point(240, 20)
        Me.opt3_04.Name = "opt3_04"
        Me.opt3_04.Size = New System.Drawing.Size(60, 17)
        Me.opt3_04.TabIndex = 2
        Me.opt3_04.TabStop = True
        Me.opt3_04.Text = "Mangel"
        Me.opt3_04.UseVisualStyleBackColor = True
        '
        'opt3_03
        '
        Me.opt3_03.AutoSize = True
        Me.opt3_03.Location = New System.Drawing.Point(120, 20)
        Me.opt3_03.Name = "opt3_03"
        Me.opt3_03.Size = New System.Drawing.Size(77, 17)
        Me.opt3_03.TabIndex = 1
        Me.opt3_03.TabStop = True
        Me.opt3_03.Text = "in Ordnung"
        Me.opt3_03.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.opt3_02)
        Me.GroupBox16.Controls.Add(Me.opt3_01)
        Me.GroupBox16.Location = New System.Drawing.Point(370, 50)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(320, 55)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Vollständigkeit"
        '
        'opt3_02
        '
        Me.opt3_02.AutoSize = True
        Me.opt3_02.Location = New System.Drawing.Point(240, 20)
        Me.opt3_02.Name = "opt3_02"
        Me.opt3_02.Size = New System.Drawing.Size(60, 17)
        Me.opt3_02.TabIndex = 1
        Me.opt3_02.TabStop = True
        Me.opt3_02.Text = "Mangel"
        Me.opt3_02.UseVisualStyleBackColor = True
        '
        'opt3_01
        '
        Me.opt3_01.AutoSize = True
        Me.opt3_01.Location = New System.Drawing.Point(120, 20)
        Me.opt3_01.Name = "opt3_01"
        Me.opt3_01.Size = New System.Drawing.Size(77, 17)
        Me.opt3_01.TabIndex = 0
        Me.opt3_01.TabStop = True
        Me.opt3_01.Text = "in Ordnung"
        Me.opt3_01.UseVisualStyleBackColor = True
        '
        'lbl3_01
        '
        Me.lbl3_01.AutoSize = True
        Me.lbl3_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_01.Location = New System.Drawing.Point(50, 50)
        Me.lbl3_01.Name = "lbl3_01"
        Me.lbl3_01.Size = New System.Drawing.Size(215, 60)
        Me.lbl3_01.TabIndex = 2
        Me.lbl3_01.Text = "Schutzgitter zum Fahrerhaus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "< 40kN = 2000 x 750 mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "> 40kN = 2300 x 900" & _
    " mm"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage4.Controls.Add(Me.GroupBox25)
        Me.TabPage4.Controls.Add(Me.GroupBox24)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Controls.Add(Me.GroupBox22)
        Me.TabPage4.Controls.Add(Me.GroupBox21)
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.GroupBox19)
        Me.TabPage4.Controls.Add(Me.GroupBox18)
        Me.TabPage4.Controls.Add(Me.lbl4_03)
        Me.TabPage4.Controls.Add(Me.lbl4_02)
        Me.TabPage4.Controls.Add(Me.lbl4_01)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(820, 394)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4. Antrieb"
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox25.Controls.Add(Me.opt4_16)
        Me.GroupBox25.Controls.Add(Me.opt4_15)
        Me.GroupBox25.Location = New System.Drawing.Point(370, 330)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox25.TabIndex = 12
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Zustand"
        '
        'opt4_16
        '
        Me.opt4_16.AutoSize = True
        Me.opt4_16.Location = New System.Drawing.Point(240, 10)
        Me.opt4_16.Name = "opt4_16"
        Me.opt4_16.Size = New System.Drawing.Size(60, 17)
        Me.opt4_16.TabIndex = 1
        Me.opt4_16.TabStop = True
        Me.opt4_16.Text = "Mangel"
        Me.opt4_16.UseVisualStyleBackColor = True
        '
        'opt4_15
        '
        Me.opt4_15.AutoSize = True
        Me.opt4_15.Location = New System.Drawing.Point(120, 10)
        Me.opt4_15.Name = "opt4_15"
        Me.opt4_15.Size = New System.Drawing.Size(77, 17)
        Me.opt4_15.TabIndex = 0
        Me.opt4_15.TabStop = True
        Me.opt4_15.Text = "in Ordnung"
        Me.opt4_15.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox24.Controls.Add(Me.opt4_14)
        Me.GroupBox24.Controls.Add(Me.opt4_13)
        Me.GroupBox24.Location = New System.Drawing.Point(370, 290)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox24.TabIndex = 11
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Funktion"
        '
        'opt4_14
        '
        Me.opt4_14.AutoSize = True
        Me.opt4_14.Location = New System.Drawing.Point(240, 10)
        Me.opt4_14.Name = "opt4_14"
        Me.opt4_14.Size = New System.Drawing.Size(60, 17)
        Me.opt4_14.TabIndex = 1
        Me.opt4_14.TabStop = True
        Me.opt4_14.Text = "Mangel"
        Me.opt4_14.UseVisualStyleBackColor = True
        '
        'opt4_13
        '
        Me.opt4_13.AutoSize = True
        Me.opt4_13.Location = New System.Drawing.Point(120, 10)
        Me.opt4_13.Name = "opt4_13"
        Me.opt4_13.Size = New System.Drawing.Size(77, 17)
        Me.opt4_13.TabIndex = 0
        Me.opt4_13.TabStop = True
        Me.opt4_13.Text = "in Ordnung"
        Me.opt4_13.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox23.Controls.Add(Me.opt4_12)
        Me.GroupBox23.Controls.Add(Me.opt4_11)
        Me.GroupBox23.Location = New System.Drawing.Point(370, 250)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox23.TabIndex = 10
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Lagerung"
        '
        'opt4_12
        '
        Me.opt4_12.AutoSize = True
        Me.opt4_12.Location = New System.Drawing.Point(240, 10)
        Me.opt4_12.Name = "opt4_12"
        Me.opt4_12.Size = New System.Drawing.Size(60, 17)
        Me.opt4_12.TabIndex = 1
        Me.opt4_12.TabStop = True
        Me.opt4_12.Text = "Mangel"
        Me.opt4_12.UseVisualStyleBackColor = True
        '
        'opt4_11
        '
        Me.opt4_11.AutoSize = True
        Me.opt4_11.Location = New System.Drawing.Point(120, 10)
        Me.opt4_11.Name = "opt4_11"
        Me.opt4_11.Size = New System.Drawing.Size(77, 17)
        Me.opt4_11.TabIndex = 0
        Me.opt4_11.TabStop = True
        Me.opt4_11.Text = "in Ordnung"
        Me.opt4_11.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox22.Controls.Add(Me.opt4_10)
        Me.GroupBox22.Controls.Add(Me.opt4_09)
        Me.GroupBox22.Location = New System.Drawing.Point(370, 210)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox22.TabIndex = 9
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Befestigung"
        '
        'opt4_10
        '
        Me.opt4_10.AutoSize = True
        Me.opt4_10.Location = New System.Drawing.Point(240, 10)
        Me.opt4_10.Name = "opt4_10"
        Me.opt4_10.Size = New System.Drawing.Size(60, 17)
        Me.opt4_10.TabIndex = 1
        Me.opt4_10.TabStop = True
        Me.opt4_10.Text = "Mangel"
        Me.opt4_10.UseVisualStyleBackColor = True
        '
        'opt4_09
        '
        Me.opt4_09.AutoSize = True
        Me.opt4_09.Location = New System.Drawing.Point(120, 10)
        Me.opt4_09.Name = "opt4_09"
        Me.opt4_09.Size = New System.Drawing.Size(77, 17)
        Me.opt4_09.TabIndex = 0
        Me.opt4_09.TabStop = True
        Me.opt4_09.Text = "in Ordnung"
        Me.opt4_09.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox21.Controls.Add(Me.opt4_08)
        Me.GroupBox21.Controls.Add(Me.opt4_07)
        Me.GroupBox21.Location = New System.Drawing.Point(370, 160)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox21.TabIndex = 8
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Zustand"
        '
        'opt4_08
        '
        Me.opt4_08.AutoSize = True
        Me.opt4_08.Location = New System.Drawing.Point(240, 10)
        Me.opt4_08.Name = "opt4_08"
        Me.opt4_08.Size = New System.Drawing.Size(60, 17)
        Me.opt4_08.TabIndex = 1
        Me.opt4_08.TabStop = True
        Me.opt4_08.Text = "Mangel"
        Me.opt4_08.UseVisualStyleBackColor = True
        '
        'opt4_07
        '
        Me.opt4_07.AutoSize = True
        Me.opt4_07.Location = New System.Drawing.Point(120, 10)
        Me.opt4_07.Name = "opt4_07"
        Me.opt4_07.Size = New System.Drawing.Size(77, 17)
        Me.opt4_07.TabIndex = 0
        Me.opt4_07.TabStop = True
        Me.opt4_07.Text = "in Ordnung"
        Me.opt4_07.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox20.Controls.Add(Me.opt4_06)
        Me.GroupBox20.Controls.Add(Me.opt4_05)
        Me.GroupBox20.Location = New System.Drawing.Point(370, 120)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox20.TabIndex = 7
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Vollständigkeit"
        '
        'opt4_06
        '
        Me.opt4_06.AutoSize = True
        Me.opt4_06.Location = New System.Drawing.Point(240, 10)
        Me.opt4_06.Name = "opt4_06"
        Me.opt4_06.Size = New System.Drawing.Size(60, 17)
        Me.opt4_06.TabIndex = 1
        Me.opt4_06.TabStop = True
        Me.opt4_06.Text = "Mangel"
        Me.opt4_06.UseVisualStyleBackColor = True
        '
        'opt4_05
        '
        Me.opt4_05.AutoSize = True
        Me.opt4_05.Location = New System.Drawing.Point(120, 10)
        Me.opt4_05.Name = "opt4_05"
        Me.opt4_05.Size = New System.Drawing.Size(77, 17)
        Me.opt4_05.TabIndex = 0
        Me.opt4_05.TabStop = True
        Me.opt4_05.Text = "in Ordnung"
        Me.opt4_05.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox19.Controls.Add(Me.opt4_04)
        Me.GroupBox19.Controls.Add(Me.opt4_03)
        Me.GroupBox19.Location = New System.Drawing.Point(370, 70)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox19.TabIndex = 6
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Zustand"
        '
        'opt4_04
        '
        Me.opt4_04.AutoSize = True
        Me.opt4_04.Location = New System.Drawing.Point(240, 10)
        Me.opt4_04.Name = "opt4_04"
        Me.opt4_04.Size = New System.Drawing.Size(60, 17)
        Me.opt4_04.TabIndex = 1
        Me.opt4_04.TabStop = True
        Me.opt4_04.Text = "Mangel"
        Me.opt4_04.UseVisualStyleBackColor = True
        '
        'opt4_03
        '
        Me.opt4_03.AutoSize = True
        Me.opt4_03.Location = New System.Drawing.Point(120, 10)
        Me.opt4_03.Name = "opt4_03"
        Me.opt4_03.Size = New System.Drawing.Size(77, 17)
        Me.opt4_03.TabIndex = 0
        Me.opt4_03.TabStop = True
        Me.opt4_03.Text = "in Ordnung"
        Me.opt4_03.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox18.Controls.Add(Me.opt4_02)
        Me.GroupBox18.Controls.Add(Me.opt4_01)
        Me.GroupBox18.Location = New System.Drawing.Point(370, 30)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox18.TabIndex = 5
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Vollständigkeit"
        '
        'opt4_02
        '
        Me.opt4_02.AutoSize = True
        Me.opt4_02.Location = New System.Drawing.Point(240, 10)
        Me.opt4_02.Name = "opt4_02"
        Me.opt4_02.Size = New System.Drawing.Size(60, 17)
        Me.opt4_02.TabIndex = 1
        Me.opt4_02.TabStop = True
        Me.opt4_02.Text = "Mangel"
        Me.opt4_02.UseVisualStyleBackColor = True
        '
        'opt4_01
        '
        Me.opt4_01.AutoSize = True
        Me.opt4_01.Location = New System.Drawing.Point(120, 10)
        Me.opt4_01.Name = "opt4_01"
        Me.opt4_01.Size = New System.Drawing.Size(77, 17)
        Me.opt4_01.TabIndex = 0
        Me.opt4_01.TabStop = True
        Me.opt4_01.Text = "in Ordnung"
        Me.opt4_01.UseVisualStyleBackColor = True
        '
        'lbl4_03
        '
        Me.lbl4_03.AutoSize = True
        Me.lbl4_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_03.Location = New System.Drawing.Point(50, 210)
        Me.lbl4_03.Name = "lbl4_03"
        Me.lbl4_03.Size = New System.Drawing.Size(202, 40)
        Me.lbl4_03.TabIndex = 4
        Me.lbl4_03.Text = "Seiltrommel, Bordscheiben," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seilrollen, Ketten"
        '
        'lbl4_02
        '
        Me.lbl4_02.AutoSize = True
        Me.lbl4_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_02.Location = New System.Drawing.Point(50, 120)
        Me.lbl4_02.Name = "lbl4_02"
        Me.lbl4_02.Size = New System.Drawing.Size(156, 20)
        Me.lbl4_02.TabIndex = 3
        Me.lbl4_02.Text = "Schutzabdeckungen"
        '
        'lbl4_01
        '
        Me.lbl4_01.AutoSize = True
        Me.lbl4_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_01.Location = New System.Drawing.Point(50, 30)
        Me.lbl4_01.Name = "lbl4_01"
        Me.lbl4_01.Size = New System.Drawing.Size(174, 20)
        Me.lbl4_01.TabIndex = 2
        Me.lbl4_01.Text = "Gelenkwelle mit Schutz"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage5.Controls.Add(Me.GroupBox39)
        Me.TabPage5.Controls.Add(Me.GroupBox38)
        Me.TabPage5.Controls.Add(Me.GroupBox37)
        Me.TabPage5.Controls.Add(Me.GroupBox36)
        Me.TabPage5.Controls.Add(Me.GroupBox35)
        Me.TabPage5.Controls.Add(Me.GroupBox34)
        Me.TabPage5.Controls.Add(Me.GroupBox33)
        Me.TabPage5.Controls.Add(Me.GroupBox32)
        Me.TabPage5.Controls.Add(Me.GroupBox31)
        Me.TabPage5.Controls.Add(Me.GroupBox30)
        Me.TabPage5.Controls.Add(Me.GroupBox29)
        Me.TabPage5.Controls.Add(Me.GroupBox28)
        Me.TabPage5.Controls.Add(Me.GroupBox27)
        Me.TabPage5.Controls.Add(Me.GroupBox26)
        Me.TabPage5.Controls.Add(Me.lbl5_03)
        Me.TabPage5.Controls.Add(Me.lbl5_02)
        Me.TabPage5.Controls.Add(Me.lbl5_01)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(820, 394)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5. Befehlseinrichtungen"
        '
        'GroupBox39
        '
        Me.GroupBox39.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox39.Controls.Add(Me.opt5_28)
        Me.GroupBox39.Controls.Add(Me.opt5_27)
        Me.GroupBox39.Location = New System.Drawing.Point(550, 250)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox39.TabIndex = 25
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "unbeabsichtigte Betätigung"
        '
        'opt5_28
        '
        Me.opt5_28.AutoSize = True
        Me.opt5_28.Location = New System.Drawing.Point(120, 15)
        Me.opt5_28.Name = "opt5_28"
        Me.opt5_28.Size = New System.Drawing.Size(60, 17)
        Me.opt5_28.TabIndex = 1
        Me.opt5_28.TabStop = True
        Me.opt5_28.Text = "Mangel"
        Me.opt5_28.UseVisualStyleBackColor = True
        '
        'opt5_27
        '
        Me.opt5_27.AutoSize = True
        Me.opt5_27.Location = New System.Drawing.Point(10, 15)
        Me.opt5_27.Name = "opt5_27"
        Me.opt5_27.Size = New System.Drawing.Size(77, 17)
        Me.opt5_27.TabIndex = 0
        Me.opt5_27.TabStop = True
        Me.opt5_27.Text = "in Ordnung"
        Me.opt5_27.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox38.Controls.Add(Me.opt5_26)
        Me.GroupBox38.Controls.Add(Me.opt5_25)
        Me.GroupBox38.Location = New System.Drawing.Point(550, 190)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox38.TabIndex = 24
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Kennzeichnung"
        '
        'opt5_26
        '
        Me.opt5_26.AutoSize = True
        Me.opt5_26.Location = New System.Drawing.Point(120, 15)
        Me.opt5_26.Name = "opt5_26"
        Me.opt5_26.Size = New System.Drawing.Size(60, 17)
        Me.opt5_26.TabIndex = 1
        Me.opt5_26.TabStop = True
        Me.opt5_26.Text = "Mangel"
        Me.opt5_26.UseVisualStyleBackColor = True
        '
        'opt5_25
        '
        Me.opt5_25.AutoSize = True
        Me.opt5_25.Location = New System.Drawing.Point(10, 15)
        Me.opt5_25.Name = "opt5_25"
        Me.opt5_25.Size = New System.Drawing.Size(77, 17)
        Me.opt5_25.TabIndex = 0
        Me.opt5_25.TabStop = True
        Me.opt5_25.Text = "in Ordnung"
        Me.opt5_25.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox37.Controls.Add(Me.opt5_24)
        Me.GroupBox37.Controls.Add(Me.opt5_23)
        Me.GroupBox37.Location = New System.Drawing.Point(550, 130)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox37.TabIndex = 23
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Zustand"
        '
        'opt5_24
        '
        Me.opt5_24.AutoSize = True
        Me.opt5_24.Location = New System.Drawing.Point(120, 15)
        Me.opt5_24.Name = "opt5_24"
        Me.opt5_24.Size = New System.Drawing.Size(60, 17)
        Me.opt5_24.TabIndex = 1
        Me.opt5_24.TabStop = True
        Me.opt5_24.Text = "Mangel"
        Me.opt5_24.UseVisualStyleBackColor = True
        '
        'opt5_23
        '
        Me.opt5_23.AutoSize = True
        Me.opt5_23.Location = New System.Drawing.Point(10, 15)
        Me.opt5_23.Name = "opt5_23"
        Me.opt5_23.Size = New System.Drawing.Size(77, 17)
        Me.opt5_23.TabIndex = 0
        Me.opt5_23.TabStop = True
        Me.opt5_23.Text = "in Ordnung"
        Me.opt5_23.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox36.Controls.Add(Me.opt5_22)
        Me.GroupBox36.Controls.Add(Me.opt5_21)
        Me.GroupBox36.Location = New System.Drawing.Point(550, 70)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox36.TabIndex = 22
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Funktion"
        '
        'opt5_22
        '
        Me.opt5_22.AutoSize = True
        Me.opt5_22.Location = New System.Drawing.Point(120, 15)
        Me.opt5_22.Name = "opt5_22"
        Me.opt5_22.Size = New System.Drawing.Size(60, 17)
        Me.opt5_22.TabIndex = 1
        Me.opt5_22.TabStop = True
        Me.opt5_22.Text = "Mangel"
        Me.opt5_22.UseVisualStyleBackColor = True
        '
        'opt5_21
        '
        Me.opt5_21.AutoSize = True
        Me.opt5_21.Location = New System.Drawing.Point(10, 15)
        Me.opt5_21.Name = "opt5_21"
        Me.opt5_21.Size = New System.Drawing.Size(77, 17)
        Me.opt5_21.TabIndex = 0
        Me.opt5_21.TabStop = True
        Me.opt5_21.Text = "in Ordnung"
        Me.opt5_21.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox35.Controls.Add(Me.opt5_20)
        Me.GroupBox35.Controls.Add(Me.opt5_19)
        Me.GroupBox35.Location = New System.Drawing.Point(300, 310)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox35.TabIndex = 21
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Kabellänge (min. 5m)"
        '
        'opt5_20
        '
        Me.opt5_20.AutoSize = True
        Me.opt5_20.Location = New System.Drawing.Point(120, 15)
        Me.opt5_20.Name = "opt5_20"
        Me.opt5_20.Size = New System.Drawing.Size(60, 17)
        Me.opt5_20.TabIndex = 1
        Me.opt5_20.TabStop = True
        Me.opt5_20.Text = "Mangel"
        Me.opt5_20.UseVisualStyleBackColor = True
        '
        'opt5_19
        '
        Me.opt5_19.AutoSize = True
        Me.opt5_19.Location = New System.Drawing.Point(10, 15)
        Me.opt5_19.Name = "opt5_19"
        Me.opt5_19.Size = New System.Drawing.Size(77, 17)
        Me.opt5_19.TabIndex = 0
        Me.opt5_19.TabStop = True
        Me.opt5_19.Text = "in Ordnung"
        Me.opt5_19.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox34.Controls.Add(Me.opt5_18)
        Me.GroupBox34.Controls.Add(Me.opt5_17)
        Me.GroupBox34.Location = New System.Drawing.Point(300, 250)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox34.TabIndex = 20
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "unbeabsichtigte Betätigung"
        '
        'opt5_18
        '
        Me.opt5_18.AutoSize = True
        Me.opt5_18.Location = New System.Drawing.Point(120, 15)
        Me.opt5_18.Name = "opt5_18"
        Me.opt5_18.Size = New System.Drawing.Size(60, 17)
        Me.opt5_18.TabIndex = 1
        Me.opt5_18.TabStop = True
        Me.opt5_18.Text = "Mangel"
        Me.opt5_18.UseVisualStyleBackColor = True
        '
        'opt5_17
        '
        Me.opt5_17.AutoSize = True
        Me.opt5_17.Location = New System.Drawing.Point(10, 15)
        Me.opt5_17.Name = "opt5_17"
        Me.opt5_17.Size = New System.Drawing.Size(77, 17)
        Me.opt5_17.TabIndex = 0
        Me.opt5_17.TabStop = True
        Me.opt5_17.Text = "in Ordnung"
        Me.opt5_17.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox33.Controls.Add(Me.opt5_16)
        Me.GroupBox33.Controls.Add(Me.opt5_15)
        Me.GroupBox33.Location = New System.Drawing.Point(300, 190)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox33.TabIndex = 19
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Kennzeichnung"
        '
        'opt5_16
        '
        Me.opt5_16.AutoSize = True
        Me.opt5_16.Location = New System.Drawing.Point(120, 15)
        Me.opt5_16.Name = "opt5_16"
        Me.opt5_16.Size = New System.Drawing.Size(60, 17)
        Me.opt5_16.TabIndex = 1
        Me.opt5_16.TabStop = True
        Me.opt5_16.Text = "Mangel"
        Me.opt5_16.UseVisualStyleBackColor = True
        '
        'opt5_15
        '
        Me.opt5_15.AutoSize = True
        Me.opt5_15.Location = New System.Drawing.Point(10, 15)
        Me.opt5_15.Name = "opt5_15"
        Me.opt5_15.Size = New System.Drawing.Size(77, 17)
        Me.opt5_15.TabIndex = 0
        Me.opt5_15.TabStop = True
        Me.opt5_15.Text = "in Ordnung"
        Me.opt5_15.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox32.Controls.Add(Me.opt5_14)
        Me.GroupBox32.Controls.Add(Me.opt5_13)
        Me.GroupBox32.Location = New System.Drawing.Point(300, 130)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox32.TabIndex = 18
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Zustand"
        '
        'opt5_14
        '
        Me.opt5_14.AutoSize = True
        Me.opt5_14.Location = New System.Drawing.Point(120, 15)
        Me.opt5_14.Name = "opt5_14"
        Me.opt5_14.Size = New System.Drawing.Size(60, 17)
        Me.opt5_14.TabIndex = 1
        Me.opt5_14.TabStop = True
        Me.opt5_14.Text = "Mangel"
        Me.opt5_14.UseVisualStyleBackColor = True
        '
        'opt5_13
        '
        Me.opt5_13.AutoSize = True
        Me.opt5_13.Location = New System.Drawing.Point(10, 15)
        Me.opt5_13.Name = "opt5_13"
        Me.opt5_13.Size = New System.Drawing.Size(77, 17)
        Me.opt5_13.TabIndex = 0
        Me.opt5_13.TabStop = True
        Me.opt5_13.Text = "in Ordnung"
        Me.opt5_13.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox31.Controls.Add(Me.opt5_12)
        Me.GroupBox31.Controls.Add(Me.opt5_11)
        Me.GroupBox31.Location = New System.Drawing.Point(300, 70)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox31.TabIndex = 17
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Funktion"
        '
        'opt5_12
        '
        Me.opt5_12.AutoSize = True
        Me.opt5_12.Location = New System.Drawing.Point(120, 15)
        Me.opt5_12.Name = "opt5_12"
        Me.opt5_12.Size = New System.Drawing.Size(60, 17)
        Me.opt5_12.TabIndex = 1
        Me.opt5_12.TabStop = True
        Me.opt5_12.Text = "Mangel"
        Me.opt5_12.UseVisualStyleBackColor = True
        '
        'opt5_11
        '
        Me.opt5_11.AutoSize = True
        Me.opt5_11.Location = New System.Drawing.Point(10, 15)
        Me.opt5_11.Name = "opt5_11"
        Me.opt5_11.Size = New System.Drawing.Size(77, 17)
        Me.opt5_11.TabIndex = 0
        Me.opt5_11.TabStop = True
        Me.opt5_11.Text = "in Ordnung"
        Me.opt5_11.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox30.Controls.Add(Me.opt5_10)
        Me.GroupBox30.Controls.Add(Me.opt5_09)
        Me.GroupBox30.Location = New System.Drawing.Point(50, 310)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox30.TabIndex = 16
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Kennzeichnung"
        '
        'opt5_10
        '
        Me.opt5_10.AutoSize = True
        Me.opt5_10.Location = New System.Drawing.Point(120, 15)
        Me.opt5_10.Name = "opt5_10"
        Me.opt5_10.Size = New System.Drawing.Size(60, 17)
        Me.opt5_10.TabIndex = 1
        Me.opt5_10.TabStop = True
        Me.opt5_10.Text = "Mangel"
        Me.opt5_10.UseVisualStyleBackColor = True
        '
        'opt5_09
        '
        Me.opt5_09.AutoSize = True
        Me.opt5_09.Location = New System.Drawing.Point(10, 15)
        Me.opt5_09.Name = "opt5_09"
        Me.opt5_09.Size = New System.Drawing.Size(77, 17)
        Me.opt5_09.TabIndex = 0
        Me.opt5_09.TabStop = True
        Me.opt5_09.Text = "in Ordnung"
        Me.opt5_09.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox29.Controls.Add(Me.opt5_08)
        Me.GroupBox29.Controls.Add(Me.opt5_07)
        Me.GroupBox29.Location = New System.Drawing.Point(50, 250)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox29.TabIndex = 15
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Seillänge (min. 5m)"
        '
        'opt5_08
        '
        Me.opt5_08.AutoSize = True
        Me.opt5_08.Location = New System.Drawing.Point(120, 15)
        Me.opt5_08.Name = "opt5_08"
        Me.opt5_08.Size = New System.Drawing.Size(60, 17)
        Me.opt5_08.TabIndex = 1
        Me.opt5_08.TabStop = True
        Me.opt5_08.Text = "Mangel"
        Me.opt5_08.UseVisualStyleBackColor = True
        '
        'opt5_07
        '
        Me.opt5_07.AutoSize = True
        Me.opt5_07.Location = New System.Drawing.Point(10, 15)
        Me.opt5_07.Name = "opt5_07"
        Me.opt5_07.Size = New System.Drawing.Size(77, 17)
        Me.opt5_07.TabIndex = 0
        Me.opt5_07.TabStop = True
        Me.opt5_07.Text = "in Ordnung"
        Me.opt5_07.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox28.Controls.Add(Me.opt5_06)
        Me.GroupBox28.Controls.Add(Me.opt5_05)
        Me.GroupBox28.Location = New System.Drawing.Point(50, 190)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox28.TabIndex = 14
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Leichtgänigkeit"
        '
        'opt5_06
        '
        Me.opt5_06.AutoSize = True
        Me.opt5_06.Location = New System.Drawing.Point(120, 15)
        Me.opt5_06.Name = "opt5_06"
        Me.opt5_06.Size = New System.Drawing.Size(60, 17)
        Me.opt5_06.TabIndex = 1
        Me.opt5_06.TabStop = True
        Me.opt5_06.Text = "Mangel"
        Me.opt5_06.UseVisualStyleBackColor = True
        '
        'opt5_05
        '
        Me.opt5_05.AutoSize = True
        Me.opt5_05.Location = New System.Drawing.Point(10, 15)
        Me.opt5_05.Name = "opt5_05"
        Me.opt5_05.Size = New System.Drawing.Size(77, 17)
        Me.opt5_05.TabIndex = 0
        Me.opt5_05.TabStop = True
        Me.opt5_05.Text = "in Ordnung"
        Me.opt5_05.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox27.Controls.Add(Me.opt5_04)
        Me.GroupBox27.Controls.Add(Me.opt5_03)
        Me.GroupBox27.Location = New System.Drawing.Point(50, 130)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox27.TabIndex = 13
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Zustand"
        '
        'opt5_04
        '
        Me.opt5_04.AutoSize = True
        Me.opt5_04.Location = New System.Drawing.Point(120, 15)
        Me.opt5_04.Name = "opt5_04"
        Me.opt5_04.Size = New System.Drawing.Size(60, 17)
        Me.opt5_04.TabIndex = 1
        Me.opt5_04.TabStop = True
        Me.opt5_04.Text = "Mangel"
        Me.opt5_04.UseVisualStyleBackColor = True
        '
        'opt5_03
        '
        Me.opt5_03.AutoSize = True
        Me.opt5_03.Location = New System.Drawing.Point(10, 15)
        Me.opt5_03.Name = "opt5_03"
        Me.opt5_03.Size = New System.Drawing.Size(77, 17)
        Me.opt5_03.TabIndex = 0
        Me.opt5_03.TabStop = True
        Me.opt5_03.Text = "in Ordnung"
        Me.opt5_03.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox26.Controls.Add(Me.opt5_02)
        Me.GroupBox26.Controls.Add(Me.opt5_01)
        Me.GroupBox26.Location = New System.Drawing.Point(50, 70)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(190, 40)
        Me.GroupBox26.TabIndex = 12
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Funktion"
        '
        'opt5_02
        '
        Me.opt5_02.AutoSize = True
        Me.opt5_02.Location = New System.Drawing.Point(120, 15)
        Me.opt5_02.Name = "opt5_02"
        Me.opt5_02.Size = New System.Drawing.Size(60, 17)
        Me.opt5_02.TabIndex = 1
        Me.opt5_02.TabStop = True
        Me.opt5_02.Text = "Mangel"
        Me.opt5_02.UseVisualStyleBackColor = True
        '
        'opt5_01
        '
        Me.opt5_01.AutoSize = True
        Me.opt5_01.Location = New System.Drawing.Point(10, 15)
        Me.opt5_01.Name = "opt5_01"
        Me.opt5_01.Size = New System.Drawing.Size(77, 17)
        Me.opt5_01.TabIndex = 0
        Me.opt5_01.TabStop = True
        Me.opt5_01.Text = "in Ordnung"
        Me.opt5_01.UseVisualStyleBackColor = True
        '
        'lbl5_03
        '
        Me.lbl5_03.AutoSize = True
        Me.lbl5_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_03.Location = New System.Drawing.Point(550, 30)
        Me.lbl5_03.Name = "lbl5_03"
        Me.lbl5_03.Size = New System.Drawing.Size(167, 20)
        Me.lbl5_03.TabIndex = 5
        Me.lbl5_03.Text = "Fernbedienung (Funk)"
        '
        'lbl5_02
        '
        Me.lbl5_02.AutoSize = True
        Me.lbl5_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_02.Location = New System.Drawing.Point(300, 30)
        Me.lbl5_02.Name = "lbl5_02"
        Me.lbl5_02.Size = New System.Drawing.Size(171, 20)
        Me.lbl5_02.TabIndex = 4
        Me.lbl5_02.Text = "Fernbedienung (Kabel)"
        '
        'lbl5_01
        '
        Me.lbl5_01.AutoSize = True
        Me.lbl5_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_01.Location = New System.Drawing.Point(50, 30)
        Me.lbl5_01.Name = "lbl5_01"
        Me.lbl5_01.Size = New System.Drawing.Size(191, 20)
        Me.lbl5_01.TabIndex = 3
        Me.lbl5_01.Text = "Stellteile, Handbedienung"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage6.Controls.Add(Me.lbl6_05)
        Me.TabPage6.Controls.Add(Me.lbl6_03)
        Me.TabPage6.Controls.Add(Me.lbl6_02)
        Me.TabPage6.Controls.Add(Me.lstDraht)
        Me.TabPage6.Controls.Add(Me.lbl6_04)
        Me.TabPage6.Controls.Add(Me.cmd6_02)
        Me.TabPage6.Controls.Add(Me.cmd6_01)
        Me.TabPage6.Controls.Add(Me.lstSeil)
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Controls.Add(Me.GroupBox14)
        Me.TabPage6.Controls.Add(Me.GroupBox11)
        Me.TabPage6.Controls.Add(Me.GroupBox12)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Controls.Add(Me.lbl6_01)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(820, 394)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "6. Windenseil"
        '
        'lbl6_05
        '
        Me.lbl6_05.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lbl6_05.Location = New System.Drawing.Point(51, 330)
        Me.lbl6_05.Name = "lbl6_05"
        Me.lbl6_05.Size = New System.Drawing.Size(296, 22)
        Me.lbl6_05.TabIndex = 19
        '
        'lbl6_03
        '
        Me.lbl6_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_03.Location = New System.Drawing.Point(50, 190)
        Me.lbl6_03.Name = "lbl6_03"
        Me.lbl6_03.Size = New System.Drawing.Size(142, 22)
        Me.lbl6_03.TabIndex = 18
        Me.lbl6_03.Text = " Anzahl der Drahtbrüche:"
        Me.lbl6_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl6_03.UseMnemonic = False
        '
        'lbl6_02
        '
        Me.lbl6_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_02.Location = New System.Drawing.Point(50, 90)
        Me.lbl6_02.Name = "lbl6_02"
        Me.lbl6_02.Size = New System.Drawing.Size(142, 22)
        Me.lbl6_02.TabIndex = 17
        Me.lbl6_02.Text = " Windenseil wählen:"
        Me.lbl6_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl6_02.UseMnemonic = False
        '
        'lstDraht
        '
        Me.lstDraht.FormattingEnabled = True
        Me.lstDraht.Location = New System.Drawing.Point(54, 215)
        Me.lstDraht.Name = "lstDraht"
        Me.lstDraht.Size = New System.Drawing.Size(139, 43)
        Me.lstDraht.TabIndex = 16
        '
        'lbl6_04
        '
        Me.lbl6_04.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lbl6_04.Location = New System.Drawing.Point(51, 310)
        Me.lbl6_04.Name = "lbl6_04"
        Me.lbl6_04.Size = New System.Drawing.Size(296, 22)
        Me.lbl6_04.TabIndex = 14
        '
        'cmd6_02
        '
        Me.cmd6_02.Location = New System.Drawing.Point(227, 270)
        Me.cmd6_02.Name = "cmd6_02"
        Me.cmd6_02.Size = New System.Drawing.Size(120, 24)
        Me.cmd6_02.TabIndex = 13
        Me.cmd6_02.Text = "Verwerfen"
        Me.cmd6_02.UseVisualStyleBackColor = True
        '
        'cmd6_01
        '
        Me.cmd6_01.Location = New System.Drawing.Point(54, 270)
        Me.cmd6_01.Name = "cmd6_01"
        Me.cmd6_01.Size = New System.Drawing.Size(120, 24)
        Me.cmd6_01.TabIndex = 12
        Me.cmd6_01.Text = "Übernehmen"
        Me.cmd6_01.UseVisualStyleBackColor = True
        '
        'lstSeil
        '
        Me.lstSeil.FormattingEnabled = True
        Me.lstSeil.Location = New System.Drawing.Point(54, 115)
        Me.lstSeil.Name = "lstSeil"
        Me.lstSeil.Size = New System.Drawing.Size(293, 69)
        Me.lstSeil.TabIndex = 11
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox15.Controls.Add(Me.opt6_10)
        Me.GroupBox15.Controls.Add(Me.opt6_09)
        Me.GroupBox15.Location = New System.Drawing.Point(460, 180)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox15.TabIndex = 10
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Endmarkierung"
        '
        'opt6_10
        '
        Me.opt6_10.AutoSize = True
        Me.opt6_10.Location = New System.Drawing.Point(240, 10)
        Me.opt6_10.Name = "opt6_10"
        Me.opt6_10.Size = New System.Drawing.Size(60, 17)
        Me.opt6_10.TabIndex = 1
        Me.opt6_10.TabStop = True
        Me.opt6_10.Text = "Mangel"
        Me.opt6_10.UseVisualStyleBackColor = True
        '
        'opt6_09
        '
        Me.opt6_09.AutoSize = True
        Me.opt6_09.Location = New System.Drawing.Point(120, 10)
        Me.opt6_09.Name = "opt6_09"
        Me.opt6_09.Size = New System.Drawing.Size(77, 17)
        Me.opt6_09.TabIndex = 0
        Me.opt6_09.TabStop = True
        Me.opt6_09.Text = "in Ordnung"
        Me.opt6_09.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.opt6_08)
        Me.GroupBox14.Controls.Add(Me.opt6_07)
        Me.GroupBox14.Location = New System.Drawing.Point(460, 145)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox14.TabIndex = 9
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Endbefestigung"
        '
        'opt6_08
        '
        Me.opt6_08.AutoSize = True
        Me.opt6_08.Location = New System.Drawing.Point(240, 10)
        Me.opt6_08.Name = "opt6_08"
        Me.opt6_08.Size = New System.Drawing.Size(60, 17)
        Me.opt6_08.TabIndex = 1
        Me.opt6_08.TabStop = True
        Me.opt6_08.Text = "Mangel"
        Me.opt6_08.UseVisualStyleBackColor = True
        '
        'opt6_07
        '
        Me.opt6_07.AutoSize = True
        Me.opt6_07.Location = New System.Drawing.Point(120, 10)
        Me.opt6_07.Name = "opt6_07"
        Me.opt6_07.Size = New System.Drawing.Size(77, 17)
        Me.opt6_07.TabIndex = 0
        Me.opt6_07.TabStop = True
        Me.opt6_07.Text = "in Ordnung"
        Me.opt6_07.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.opt6_06)
        Me.GroupBox11.Controls.Add(Me.opt6_05)
        Me.GroupBox11.Location = New System.Drawing.Point(460, 110)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox11.TabIndex = 8
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Korrosion"
        '
        'opt6_06
        '
        Me.opt6_06.AutoSize = True
        Me.opt6_06.Location = New System.Drawing.Point(240, 10)
        Me.opt6_06.Name = "opt6_06"
        Me.opt6_06.Size = New System.Drawing.Size(60, 17)
        Me.opt6_06.TabIndex = 1
        Me.opt6_06.TabStop = True
        Me.opt6_06.Text = "Mangel"
        Me.opt6_06.UseVisualStyleBackColor = True
        '
        'opt6_05
        '
        Me.opt6_05.AutoSize = True
        Me.opt6_05.Location = New System.Drawing.Point(120, 10)
        Me.opt6_05.Name = "opt6_05"
        Me.opt6_05.Size = New System.Drawing.Size(77, 17)
        Me.opt6_05.TabIndex = 0
        Me.opt6_05.TabStop = True
        Me.opt6_05.Text = "in Ordnung"
        Me.opt6_05.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.opt6_04)
        Me.GroupBox12.Controls.Add(Me.opt6_03)
        Me.GroupBox12.Location = New System.Drawing.Point(460, 75)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox12.TabIndex = 7
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Abrieb"
        '
        'opt6_04
        '
        Me.opt6_04.AutoSize = True
        Me.opt6_04.Location = New System.Drawing.Point(240, 10)
        Me.opt6_04.Name = "opt6_04"
        Me.opt6_04.Size = New System.Drawing.Size(60, 17)
        Me.opt6_04.TabIndex = 1
        Me.opt6_04.TabStop = True
        Me.opt6_04.Text = "Mangel"
        Me.opt6_04.UseVisualStyleBackColor = True
        '
        'opt6_03
        '
        Me.opt6_03.AutoSize = True
        Me.opt6_03.Location = New System.Drawing.Point(120, 10)
        Me.opt6_03.Name = "opt6_03"
        Me.opt6_03.Size = New System.Drawing.Size(77, 17)
        Me.opt6_03.TabIndex = 0
        Me.opt6_03.TabStop = True
        Me.opt6_03.Text = "in Ordnung"
        Me.opt6_03.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.opt6_02)
        Me.GroupBox13.Controls.Add(Me.opt6_01)
        Me.GroupBox13.Location = New System.Drawing.Point(460, 40)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(320, 30)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Verformung"
        '
        'opt6_02
        '
        Me.opt6_02.AutoSize = True
        Me.opt6_02.Location = New System.Drawing.Point(240, 10)
        Me.opt6_02.Name = "opt6_02"
        Me.opt6_02.Size = New System.Drawing.Size(60, 17)
        Me.opt6_02.TabIndex = 1
        Me.opt6_02.TabStop = True
        Me.opt6_02.Text = "Mangel"
        Me.opt6_02.UseVisualStyleBackColor = True
        '
        'opt6_01
        '
        Me.opt6_01.AutoSize = True
        Me.opt6_01.Location = New System.Drawing.Point(120, 10)
        Me.opt6_01.Name = "opt6_01"
        Me.opt6_01.Size = New System.Drawing.Size(77, 17)
        Me.opt6_01.TabIndex = 0
        Me.opt6_01.TabStop = True
        Me.opt6_01.Text = "in Ordnung"
        Me.opt6_01.UseVisualStyleBackColor = True
        '
        'lbl6_01
        '
        Me.lbl6_01.AutoSize = True
        Me.lbl6_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_01.Location = New System.Drawing.Point(50, 40)
        Me.lbl6_01.Name = "lbl6_01"
        Me.lbl6_01.Size = New System.Drawing.Size(233, 40)
        Me.lbl6_01.TabIndex = 5
        Me.lbl6_01.Text = "zul. Mindestbruchkraft:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "= mind. 2x max. Windenzugkraft"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage7.Controls.Add(Me.lbl7_02)
        Me.TabPage7.Controls.Add(Me.lbl7_01)
        Me.TabPage7.Controls.Add(Me.cmd7_01)
        Me.TabPage7.Controls.Add(Me.lstHaken)
        Me.TabPage7.Controls.Add(Me.GroupBox41)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(820, 394)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "7. Haken, Auge"
        '
        'lbl7_02
        '
        Me.lbl7_02.Location = New System.Drawing.Point(67, 190)
        Me.lbl7_02.Name = "lbl7_02"
        Me.lbl7_02.Size = New System.Drawing.Size(200, 22)
        Me.lbl7_02.TabIndex = 19
        Me.lbl7_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl7_01
        '
        Me.lbl7_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_01.Location = New System.Drawing.Point(67, 45)
        Me.lbl7_01.Name = "lbl7_01"
        Me.lbl7_01.Size = New System.Drawing.Size(142, 22)
        Me.lbl7_01.TabIndex = 18
        Me.lbl7_01.Text = " Haken / Auge wählen:"
        Me.lbl7_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl7_01.UseMnemonic = False
        '
        'cmd7_01
        '
        Me.cmd7_01.Location = New System.Drawing.Point(70, 155)
        Me.cmd7_01.Name = "cmd7_01"
        Me.cmd7_01.Size = New System.Drawing.Size(120, 24)
        Me.cmd7_01.TabIndex = 8
        Me.cmd7_01.Text = "Übernehmen"
        Me.cmd7_01.UseVisualStyleBackColor = True
        '
        'lstHaken
        '
        Me.lstHaken.FormattingEnabled = True
        Me.lstHaken.Location = New System.Drawing.Point(70, 70)
        Me.lstHaken.Name = "lstHaken"
        Me.lstHaken.Size = New System.Drawing.Size(200, 69)
        Me.lstHaken.TabIndex = 7
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.opt7_02)
        Me.GroupBox41.Controls.Add(Me.opt7_01)
        Me.GroupBox41.Location = New System.Drawing.Point(300, 50)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(320, 55)
        Me.GroupBox41.TabIndex = 5
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Zustand"
        '
        'opt7_02
        '
        Me.opt7_02.AutoSize = True
        Me.opt7_02.Location = New System.Drawing.Point(240, 20)
        Me.opt7_02.Name = "opt7_02"
        Me.opt7_02.Size = New System.Drawing.Size(60, 17)
        Me.opt7_02.TabIndex = 2
        Me.opt7_02.TabStop = True
        Me.opt7_02.Text = "Mangel"
        Me.opt7_02.UseVisualStyleBackColor = True
        '
        'opt7_01
        '
        Me.opt7_01.AutoSize = True
        Me.opt7_01.Location = New System.Drawing.Point(120, 20)
        Me.opt7_01.Name = "opt7_01"
        Me.opt7_01.Size = New System.Drawing.Size(77, 17)
        Me.opt7_01.TabIndex = 1
        Me.opt7_01.TabStop = True
        Me.opt7_01.Text = "in Ordnung"
        Me.opt7_01.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage8.Controls.Add(Me.GroupBox43)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(820, 394)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "8. Bemerkungen"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.txt8_04)
        Me.GroupBox43.Controls.Add(Me.txt8_03)
        Me.GroupBox43.Controls.Add(Me.txt8_02)
        Me.GroupBox43.Controls.Add(Me.txt8_01)
        Me.GroupBox43.Location = New System.Drawing.Point(77, 47)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(670, 161)
        Me.GroupBox43.TabIndex = 0
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Bemerkungen (max. 400 Zeichen)"
        '
        'txt8_04
        '
        Me.txt8_04.BackColor = System.Drawing.SystemColors.Info
        Me.txt8_04.Location = New System.Drawing.Point(21, 113)
        Me.txt8_04.MaxLength = 100
        Me.txt8_04.Name = "txt8_04"
        Me.txt8_04.Size = New System.Drawing.Size(625, 20)
        Me.txt8_04.TabIndex = 3
        '
        'txt8_03
        '
        Me.txt8_03.BackColor = System.Drawing.SystemColors.Info
        Me.txt8_03.Location = New System.Drawing.Point(21, 87)
        Me.txt8_03.MaxLength = 100
        Me.txt8_03.Name = "txt8_03"
        Me.txt8_03.Size = New System.Drawing.Size(625, 20)
        Me.txt8_03.TabIndex = 2
        '
        'txt8_02
        '
        Me.txt8_02.BackColor = System.Drawing.SystemColors.Info
        Me.txt8_02.Location = New System.Drawing.Point(21, 61)
        Me.txt8_02.MaxLength = 100
        Me.txt8_02.Name = "txt8_02"
        Me.txt8_02.Size = New System.Drawing.Size(625, 20)
        Me.txt8_02.TabIndex = 1
        '
        'txt8_01
        '
        Me.txt8_01.BackColor = System.Drawing.SystemColors.Info
        Me.txt8_01.Location = New System.Drawing.Point(21, 35)
        Me.txt8_01.MaxLength = 100
        Me.txt8_01.Name = "txt8_01"
        Me.txt8_01.Size = New System.Drawing.Size(625, 20)
        Me.txt8_01.TabIndex = 0
        '
        'GroupBox44
        '
        Me.GroupBox44.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox44.Controls.Add(Me.cmd8_01)
        Me.GroupBox44.Controls.Add(Me.lstMangel)
        Me.GroupBox44.Controls.Add(Me.lbl0_01)
        Me.GroupBox44.Controls.Add(Me.opt0_01)
        Me.GroupBox44.Controls.Add(Me.opt0_02)
        Me.GroupBox44.Location = New System.Drawing.Point(364, 60)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(493, 110)
        Me.GroupBox44.TabIndex = 21
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Prüfergebnis"
        '
        'cmd8_01
        '
        Me.cmd8_01.Location = New System.Drawing.Point(343, 72)
        Me.cmd8_01.Name = "cmd8_01"
        Me.cmd8_01.Size = New System.Drawing.Size(116, 24)
        Me.cmd8_01.TabIndex = 23
        Me.cmd8_01.Text = "Übernehmen"
        Me.cmd8_01.UseVisualStyleBackColor = True
        '
        'lstMangel
        '
        Me.lstMangel.BackColor = System.Drawing.SystemColors.Window
        Me.lstMangel.FormattingEnabled = True
        Me.lstMangel.Location = New System.Drawing.Point(343, 23)
        Me.lstMangel.Name = "lstMangel"
        Me.lstMangel.Size = New System.Drawing.Size(116, 43)
        Me.lstMangel.TabIndex = 22
        '
        'lbl0_01
        '
        Me.lbl0_01.AutoSize = True
        Me.lbl0_01.Location = New System.Drawing.Point(13, 23)
        Me.lbl0_01.Name = "lbl0_01"
        Me.lbl0_01.Size = New System.Drawing.Size(314, 13)
        Me.lbl0_01.TabIndex = 20
        Me.lbl0_01.Text = "  zum Zeitpunkt der Prüfung wurden folgende Mängel festgestellt:"
        '
        'opt0_01
        '
        Me.opt0_01.AutoSize = True
        Me.opt0_01.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.opt0_01.Location = New System.Drawing.Point(16, 76)
        Me.opt0_01.Name = "opt0_01"
        Me.opt0_01.Size = New System.Drawing.Size(103, 17)
        Me.opt0_01.TabIndex = 1
        Me.opt0_01.Text = "Plakete zugeteilt"
        Me.opt0_01.UseVisualStyleBackColor = True
        '
        'opt0_02
        '
        Me.opt0_02.AutoSize = True
        Me.opt0_02.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.opt0_02.Location = New System.Drawing.Point(155, 76)
        Me.opt0_02.Name = "opt0_02"
        Me.opt0_02.Size = New System.Drawing.Size(93, 17)
        Me.opt0_02.TabIndex = 0
        Me.opt0_02.Text = "keine Plakette"
        Me.opt0_02.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FormularToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(884, 24)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FormularToolStripMenuItem
        '
        Me.FormularToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DruckenToolStripMenuItem, Me.ToolStripSeparator1, Me.BeendenToolStripMenuItem})
        Me.FormularToolStripMenuItem.Name = "FormularToolStripMenuItem"
        Me.FormularToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.FormularToolStripMenuItem.Text = "Bearbeiten"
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
        'Sichtpruefung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(884, 662)
        Me.Controls.Add(Me.GroupBox44)
        Me.Controls.Add(Me.tabSichtprüfung)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblSpBezeichnung1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Sichtpruefung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sichtprüfung - Seilwinden"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabSichtprüfung.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
