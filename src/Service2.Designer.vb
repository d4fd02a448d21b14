<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Service2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdLesen = New System.Windows.Forms.Button()
        Me.cmdLoeschen = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtStartWert = New System.Windows.Forms.TextBox()
        Me.lblStartWert = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdLesen)
        Me.GroupBox2.Controls.Add(Me.cmdLoeschen)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 87)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(179, 57)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RegEdit bearbeiten"
        '
        'cmdLesen
        '
        Me.cmdLesen.Location = New System.Drawing.Point(90, 20)
        Me.cmdLesen.Name = "cmdLesen"
        Me.cmdLesen.Size = New System.Drawing.Size(75, 22)
        Me.cmdLesen.TabIndex = 12
        Me.cmdLesen.Text = "Lesen"
        Me.cmdLesen.UseVisualStyleBackColor = True
        '
        'cmdLoeschen
        '
        Me.cmdLoeschen.Location = New System.Drawing.Point(10, 20)
        Me.cmdLoeschen.Name = "cmdLoeschen"
        Me.cmdLoeschen.Size = New System.Drawing.Size(75, 22)
        Me.cmdLoeschen.TabIndex = 11
        Me.cmdLoeschen.Text = "Löschen"
        Me.cmdLoeschen.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtStartWert)
        Me.GroupBox1.Controls.Add(Me.lblStartWert)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(179, 56)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Systemeinstellungen"
        '
        'txtStartWert
        '
        Me.txtStartWert.Location = New System.Drawing.Point(64, 22)
        Me.txtStartWert.Name = "txtStartWert"
        Me.txtStartWert.Size = New System.Drawing.Size(47, 20)
        Me.txtStartWert.TabIndex = 1
        Me.txtStartWert.Text = "500"
        Me.txtStartWert.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblStartWert
        '
        Me.lblStartWert.AutoSize = True
        Me.lblStartWert.Location = New System.Drawing.Point(6, 25)
        Me.lblStartWert.Name = "lblStartWert"
        Me.lblStartWert.Size = New System.Drawing.Size(52, 13)
        Me.lblStartWert.TabIndex = 0
        Me.lblStartWert.Text = "Startwert:"
        '
        'Service2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Service2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Serviceeinstellungen Kal."
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdLesen As System.Windows.Forms.Button
    Friend WithEvents cmdLoeschen As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStartWert As System.Windows.Forms.TextBox
    Friend WithEvents lblStartWert As System.Windows.Forms.Label
End Class
