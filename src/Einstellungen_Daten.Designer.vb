<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Einstellungen_Daten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Einstellungen_Daten))
        Me.cmdEinstDaten01 = New System.Windows.Forms.Button
        Me.cmdEinstDaten02 = New System.Windows.Forms.Button
        Me.cmdVerzSelect = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtFaPruefer = New System.Windows.Forms.TextBox
        Me.lblFaPruefer = New System.Windows.Forms.Label
        Me.txtFaPlzOrt = New System.Windows.Forms.TextBox
        Me.txtFaStraße = New System.Windows.Forms.TextBox
        Me.txtFirma = New System.Windows.Forms.TextBox
        Me.lblFaPlzOrt = New System.Windows.Forms.Label
        Me.lblFaStraße = New System.Windows.Forms.Label
        Me.lblFirma = New System.Windows.Forms.Label
        Me.chkAuto = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEinstDaten01
        '
        Me.cmdEinstDaten01.Location = New System.Drawing.Point(280, 24)
        Me.cmdEinstDaten01.Name = "cmdEinstDaten01"
        Me.cmdEinstDaten01.Size = New System.Drawing.Size(120, 27)
        Me.cmdEinstDaten01.TabIndex = 0
        Me.cmdEinstDaten01.Text = "Speichern"
        Me.cmdEinstDaten01.UseVisualStyleBackColor = True
        '
        'cmdEinstDaten02
        '
        Me.cmdEinstDaten02.Location = New System.Drawing.Point(146, 24)
        Me.cmdEinstDaten02.Name = "cmdEinstDaten02"
        Me.cmdEinstDaten02.Size = New System.Drawing.Size(120, 27)
        Me.cmdEinstDaten02.TabIndex = 1
        Me.cmdEinstDaten02.Text = "Verwerfen"
        Me.cmdEinstDaten02.UseVisualStyleBackColor = True
        '
        'cmdVerzSelect
        '
        Me.cmdVerzSelect.Location = New System.Drawing.Point(12, 24)
        Me.cmdVerzSelect.Name = "cmdVerzSelect"
        Me.cmdVerzSelect.Size = New System.Drawing.Size(120, 27)
        Me.cmdVerzSelect.TabIndex = 2
        Me.cmdVerzSelect.Text = "Verzeichnis wählen"
        Me.cmdVerzSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdVerzSelect.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 49)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gewähltes Verzeichnis"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(365, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtFaPruefer)
        Me.GroupBox2.Controls.Add(Me.lblFaPruefer)
        Me.GroupBox2.Controls.Add(Me.txtFaPlzOrt)
        Me.GroupBox2.Controls.Add(Me.txtFaStraße)
        Me.GroupBox2.Controls.Add(Me.txtFirma)
        Me.GroupBox2.Controls.Add(Me.lblFaPlzOrt)
        Me.GroupBox2.Controls.Add(Me.lblFaStraße)
        Me.GroupBox2.Controls.Add(Me.lblFirma)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 137)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 145)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Firmendaten"
        '
        'txtFaPruefer
        '
        Me.txtFaPruefer.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFaPruefer.ForeColor = System.Drawing.Color.Black
        Me.txtFaPruefer.Location = New System.Drawing.Point(90, 110)
        Me.txtFaPruefer.Name = "txtFaPruefer"
        Me.txtFaPruefer.Size = New System.Drawing.Size(285, 20)
        Me.txtFaPruefer.TabIndex = 9
        '
        'lblFaPruefer
        '
        Me.lblFaPruefer.AutoSize = True
        Me.lblFaPruefer.Location = New System.Drawing.Point(9, 113)
        Me.lblFaPruefer.Name = "lblFaPruefer"
        Me.lblFaPruefer.Size = New System.Drawing.Size(38, 13)
        Me.lblFaPruefer.TabIndex = 8
        Me.lblFaPruefer.Text = "Prüfer:"
        '
        'txtFaPlzOrt
        '
        Me.txtFaPlzOrt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFaPlzOrt.ForeColor = System.Drawing.Color.Black
        Me.txtFaPlzOrt.Location = New System.Drawing.Point(90, 80)
        Me.txtFaPlzOrt.Name = "txtFaPlzOrt"
        Me.txtFaPlzOrt.Size = New System.Drawing.Size(285, 20)
        Me.txtFaPlzOrt.TabIndex = 7
        '
        'txtFaStraße
        '
        Me.txtFaStraße.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFaStraße.ForeColor = System.Drawing.Color.Black
        Me.txtFaStraße.Location = New System.Drawing.Point(90, 50)
        Me.txtFaStraße.Name = "txtFaStraße"
        Me.txtFaStraße.Size = New System.Drawing.Size(285, 20)
        Me.txtFaStraße.TabIndex = 6
        '
        'txtFirma
        '
        Me.txtFirma.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFirma.ForeColor = System.Drawing.Color.Black
        Me.txtFirma.Location = New System.Drawing.Point(90, 20)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Size = New System.Drawing.Size(285, 20)
        Me.txtFirma.TabIndex = 5
        '
        'lblFaPlzOrt
        '
        Me.lblFaPlzOrt.AutoSize = True
        Me.lblFaPlzOrt.Location = New System.Drawing.Point(9, 83)
        Me.lblFaPlzOrt.Name = "lblFaPlzOrt"
        Me.lblFaPlzOrt.Size = New System.Drawing.Size(43, 13)
        Me.lblFaPlzOrt.TabIndex = 2
        Me.lblFaPlzOrt.Text = "Plz/Ort:"
        '
        'lblFaStraße
        '
        Me.lblFaStraße.AutoSize = True
        Me.lblFaStraße.Location = New System.Drawing.Point(9, 53)
        Me.lblFaStraße.Name = "lblFaStraße"
        Me.lblFaStraße.Size = New System.Drawing.Size(41, 13)
        Me.lblFaStraße.TabIndex = 1
        Me.lblFaStraße.Text = "Straße:"
        '
        'lblFirma
        '
        Me.lblFirma.AutoSize = True
        Me.lblFirma.Location = New System.Drawing.Point(9, 23)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(35, 13)
        Me.lblFirma.TabIndex = 0
        Me.lblFirma.Text = "Firma:"
        '
        'chkAuto
        '
        Me.chkAuto.AutoSize = True
        Me.chkAuto.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAuto.Location = New System.Drawing.Point(24, 298)
        Me.chkAuto.Name = "chkAuto"
        Me.chkAuto.Size = New System.Drawing.Size(73, 17)
        Me.chkAuto.TabIndex = 5
        Me.chkAuto.Text = "Automatik"
        Me.chkAuto.UseVisualStyleBackColor = True
        '
        'Einstellungen_Daten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(412, 367)
        Me.Controls.Add(Me.chkAuto)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdVerzSelect)
        Me.Controls.Add(Me.cmdEinstDaten02)
        Me.Controls.Add(Me.cmdEinstDaten01)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Einstellungen_Daten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdEinstDaten01 As System.Windows.Forms.Button
    Friend WithEvents cmdEinstDaten02 As System.Windows.Forms.Button
    Friend WithEvents cmdVerzSelect As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFirma As System.Windows.Forms.Label
    Friend WithEvents lblFaStraße As System.Windows.Forms.Label
    Friend WithEvents lblFaPlzOrt As System.Windows.Forms.Label
    Friend WithEvents txtFirma As System.Windows.Forms.TextBox
    Friend WithEvents txtFaPlzOrt As System.Windows.Forms.TextBox
    Friend WithEvents txtFaStraße As System.Windows.Forms.TextBox
    Friend WithEvents lblFaPruefer As System.Windows.Forms.Label
    Friend WithEvents txtFaPruefer As System.Windows.Forms.TextBox
    Friend WithEvents chkAuto As System.Windows.Forms.CheckBox
End Class
