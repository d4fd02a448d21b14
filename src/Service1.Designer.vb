<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Service1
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
        Me.components = New System.ComponentModel.Container
        Me.cmdVerwerfen = New System.Windows.Forms.Button
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtStartWert = New System.Windows.Forms.TextBox
        Me.lblStartWert = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdVerwerfen
        '
        Me.cmdVerwerfen.Location = New System.Drawing.Point(27, 324)
        Me.cmdVerwerfen.Name = "cmdVerwerfen"
        Me.cmdVerwerfen.Size = New System.Drawing.Size(116, 26)
        Me.cmdVerwerfen.TabIndex = 0
        Me.cmdVerwerfen.Text = "Verwerfen"
        Me.cmdVerwerfen.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtStartWert)
        Me.GroupBox1.Controls.Add(Me.lblStartWert)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(289, 69)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Systemeinstellungen"
        '
        'txtStartWert
        '
        Me.txtStartWert.Location = New System.Drawing.Point(59, 28)
        Me.txtStartWert.Name = "txtStartWert"
        Me.txtStartWert.Size = New System.Drawing.Size(47, 20)
        Me.txtStartWert.TabIndex = 1
        Me.txtStartWert.Text = "500"
        Me.txtStartWert.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblStartWert
        '
        Me.lblStartWert.AutoSize = True
        Me.lblStartWert.Location = New System.Drawing.Point(6, 31)
        Me.lblStartWert.Name = "lblStartWert"
        Me.lblStartWert.Size = New System.Drawing.Size(52, 13)
        Me.lblStartWert.TabIndex = 0
        Me.lblStartWert.Text = "Startwert:"
        '
        'Service1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdVerwerfen)
        Me.Name = "Service1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Serviceeinstellungen User"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdVerwerfen As System.Windows.Forms.Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStartWert As System.Windows.Forms.TextBox
    Friend WithEvents lblStartWert As System.Windows.Forms.Label
End Class
