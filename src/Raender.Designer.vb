<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Raender
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtRandHoehe = New System.Windows.Forms.TextBox
        Me.txtRandOben = New System.Windows.Forms.TextBox
        Me.txtRandBreite = New System.Windows.Forms.TextBox
        Me.txtRandLinks = New System.Windows.Forms.TextBox
        Me.lblRandHoehe = New System.Windows.Forms.Label
        Me.lblRandOben = New System.Windows.Forms.Label
        Me.lblRandBreite = New System.Windows.Forms.Label
        Me.lblRandLinks = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtPosOben = New System.Windows.Forms.TextBox
        Me.txtPosLinks = New System.Windows.Forms.TextBox
        Me.lblPosOben = New System.Windows.Forms.Label
        Me.lblPosLinks = New System.Windows.Forms.Label
        Me.cmdSpeichern = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtRandHoehe)
        Me.GroupBox1.Controls.Add(Me.txtRandOben)
        Me.GroupBox1.Controls.Add(Me.txtRandBreite)
        Me.GroupBox1.Controls.Add(Me.txtRandLinks)
        Me.GroupBox1.Controls.Add(Me.lblRandHoehe)
        Me.GroupBox1.Controls.Add(Me.lblRandOben)
        Me.GroupBox1.Controls.Add(Me.lblRandBreite)
        Me.GroupBox1.Controls.Add(Me.lblRandLinks)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(245, 92)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ränder (mm)"
        '
        'txtRandHoehe
        '
        Me.txtRandHoehe.Location = New System.Drawing.Point(178, 56)
        Me.txtRandHoehe.Name = "txtRandHoehe"
        Me.txtRandHoehe.Size = New System.Drawing.Size(49, 20)
        Me.txtRandHoehe.TabIndex = 7
        Me.txtRandHoehe.Text = "1100"
        '
        'txtRandOben
        '
        Me.txtRandOben.Location = New System.Drawing.Point(55, 56)
        Me.txtRandOben.Name = "txtRandOben"
        Me.txtRandOben.Size = New System.Drawing.Size(49, 20)
        Me.txtRandOben.TabIndex = 6
        Me.txtRandOben.Text = "50"
        '
        'txtRandBreite
        '
        Me.txtRandBreite.Location = New System.Drawing.Point(178, 27)
        Me.txtRandBreite.Name = "txtRandBreite"
        Me.txtRandBreite.Size = New System.Drawing.Size(49, 20)
        Me.txtRandBreite.TabIndex = 5
        Me.txtRandBreite.Text = "700"
        '
        'txtRandLinks
        '
        Me.txtRandLinks.Location = New System.Drawing.Point(55, 27)
        Me.txtRandLinks.Name = "txtRandLinks"
        Me.txtRandLinks.Size = New System.Drawing.Size(49, 20)
        Me.txtRandLinks.TabIndex = 4
        Me.txtRandLinks.Text = "70"
        '
        'lblRandHoehe
        '
        Me.lblRandHoehe.AutoSize = True
        Me.lblRandHoehe.Location = New System.Drawing.Point(128, 59)
        Me.lblRandHoehe.Name = "lblRandHoehe"
        Me.lblRandHoehe.Size = New System.Drawing.Size(33, 13)
        Me.lblRandHoehe.TabIndex = 3
        Me.lblRandHoehe.Text = "Höhe"
        '
        'lblRandOben
        '
        Me.lblRandOben.AutoSize = True
        Me.lblRandOben.Location = New System.Drawing.Point(10, 59)
        Me.lblRandOben.Name = "lblRandOben"
        Me.lblRandOben.Size = New System.Drawing.Size(36, 13)
        Me.lblRandOben.TabIndex = 2
        Me.lblRandOben.Text = "Oben:"
        '
        'lblRandBreite
        '
        Me.lblRandBreite.AutoSize = True
        Me.lblRandBreite.Location = New System.Drawing.Point(128, 30)
        Me.lblRandBreite.Name = "lblRandBreite"
        Me.lblRandBreite.Size = New System.Drawing.Size(37, 13)
        Me.lblRandBreite.TabIndex = 1
        Me.lblRandBreite.Text = "Breite:"
        '
        'lblRandLinks
        '
        Me.lblRandLinks.AutoSize = True
        Me.lblRandLinks.Location = New System.Drawing.Point(11, 30)
        Me.lblRandLinks.Name = "lblRandLinks"
        Me.lblRandLinks.Size = New System.Drawing.Size(35, 13)
        Me.lblRandLinks.TabIndex = 0
        Me.lblRandLinks.Text = "Links:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(172, 205)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 22)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Abbruch"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPosOben)
        Me.GroupBox2.Controls.Add(Me.txtPosLinks)
        Me.GroupBox2.Controls.Add(Me.lblPosOben)
        Me.GroupBox2.Controls.Add(Me.lblPosLinks)
        Me.GroupBox2.Location = New System.Drawing.Point(26, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(246, 61)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Position LOGO"
        '
        'txtPosOben
        '
        Me.txtPosOben.Location = New System.Drawing.Point(178, 27)
        Me.txtPosOben.Name = "txtPosOben"
        Me.txtPosOben.Size = New System.Drawing.Size(49, 20)
        Me.txtPosOben.TabIndex = 6
        Me.txtPosOben.Text = "0"
        '
        'txtPosLinks
        '
        Me.txtPosLinks.Location = New System.Drawing.Point(55, 27)
        Me.txtPosLinks.Name = "txtPosLinks"
        Me.txtPosLinks.Size = New System.Drawing.Size(49, 20)
        Me.txtPosLinks.TabIndex = 5
        Me.txtPosLinks.Text = "540"
        '
        'lblPosOben
        '
        Me.lblPosOben.AutoSize = True
        Me.lblPosOben.Location = New System.Drawing.Point(128, 30)
        Me.lblPosOben.Name = "lblPosOben"
        Me.lblPosOben.Size = New System.Drawing.Size(36, 13)
        Me.lblPosOben.TabIndex = 3
        Me.lblPosOben.Text = "Oben:"
        '
        'lblPosLinks
        '
        Me.lblPosLinks.Location = New System.Drawing.Point(11, 30)
        Me.lblPosLinks.Name = "lblPosLinks"
        Me.lblPosLinks.Size = New System.Drawing.Size(40, 13)
        Me.lblPosLinks.TabIndex = 1
        Me.lblPosLinks.Text = "Links:"
        '
        'cmdSpeichern
        '
        Me.cmdSpeichern.Location = New System.Drawing.Point(27, 205)
        Me.cmdSpeichern.Name = "cmdSpeichern"
        Me.cmdSpeichern.Size = New System.Drawing.Size(100, 22)
        Me.cmdSpeichern.TabIndex = 4
        Me.cmdSpeichern.Text = "Speichern"
        Me.cmdSpeichern.UseVisualStyleBackColor = True
        '
        'Raender
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(299, 245)
        Me.Controls.Add(Me.cmdSpeichern)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Raender"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seite einrichten"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRandHoehe As System.Windows.Forms.TextBox
    Friend WithEvents txtRandOben As System.Windows.Forms.TextBox
    Friend WithEvents txtRandBreite As System.Windows.Forms.TextBox
    Friend WithEvents txtRandLinks As System.Windows.Forms.TextBox
    Friend WithEvents lblRandHoehe As System.Windows.Forms.Label
    Friend WithEvents lblRandOben As System.Windows.Forms.Label
    Friend WithEvents lblRandBreite As System.Windows.Forms.Label
    Friend WithEvents lblRandLinks As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPosLinks As System.Windows.Forms.Label
    Friend WithEvents txtPosOben As System.Windows.Forms.TextBox
    Friend WithEvents txtPosLinks As System.Windows.Forms.TextBox
    Friend WithEvents lblPosOben As System.Windows.Forms.Label
    Friend WithEvents cmdSpeichern As System.Windows.Forms.Button
End Class
