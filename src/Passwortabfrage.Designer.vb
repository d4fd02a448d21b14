<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Passwortabfrage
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
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.txtEingabe = New System.Windows.Forms.TextBox()
        Me.lblMeldung = New System.Windows.Forms.Label()
        Me.cmdAbbrechen = New System.Windows.Forms.Button()
        Me.cmdNochmal = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(12, 91)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(80, 24)
        Me.cmdOk.TabIndex = 0
        Me.cmdOk.Text = "OK"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'txtEingabe
        '
        Me.txtEingabe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEingabe.Location = New System.Drawing.Point(91, 32)
        Me.txtEingabe.MaxLength = 6
        Me.txtEingabe.Name = "txtEingabe"
        Me.txtEingabe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtEingabe.Size = New System.Drawing.Size(99, 26)
        Me.txtEingabe.TabIndex = 1
        Me.txtEingabe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMeldung
        '
        Me.lblMeldung.AutoSize = True
        Me.lblMeldung.Location = New System.Drawing.Point(88, 75)
        Me.lblMeldung.Name = "lblMeldung"
        Me.lblMeldung.Size = New System.Drawing.Size(0, 13)
        Me.lblMeldung.TabIndex = 2
        '
        'cmdAbbrechen
        '
        Me.cmdAbbrechen.Location = New System.Drawing.Point(184, 91)
        Me.cmdAbbrechen.Name = "cmdAbbrechen"
        Me.cmdAbbrechen.Size = New System.Drawing.Size(80, 24)
        Me.cmdAbbrechen.TabIndex = 3
        Me.cmdAbbrechen.Text = "Abbrechen"
        Me.cmdAbbrechen.UseVisualStyleBackColor = True
        '
        'cmdNochmal
        '
        Me.cmdNochmal.Location = New System.Drawing.Point(98, 91)
        Me.cmdNochmal.Name = "cmdNochmal"
        Me.cmdNochmal.Size = New System.Drawing.Size(80, 24)
        Me.cmdNochmal.TabIndex = 4
        Me.cmdNochmal.Text = "Nochmal"
        Me.cmdNochmal.UseVisualStyleBackColor = True
        '
        'Passwortabfrage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(276, 138)
        Me.Controls.Add(Me.cmdNochmal)
        Me.Controls.Add(Me.cmdAbbrechen)
        Me.Controls.Add(Me.lblMeldung)
        Me.Controls.Add(Me.txtEingabe)
        Me.Controls.Add(Me.cmdOk)
        Me.Name = "Passwortabfrage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Passwortabfrage"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents txtEingabe As System.Windows.Forms.TextBox
    Friend WithEvents lblMeldung As System.Windows.Forms.Label
    Friend WithEvents cmdAbbrechen As System.Windows.Forms.Button
    Friend WithEvents cmdNochmal As System.Windows.Forms.Button
End Class
