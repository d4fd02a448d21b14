<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Systeminformationen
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
        Me.DGVSysteminformationen = New System.Windows.Forms.DataGridView()
        CType(Me.DGVSysteminformationen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGVSysteminformationen
        '
        Me.DGVSysteminformationen.AllowUserToAddRows = False
        Me.DGVSysteminformationen.AllowUserToDeleteRows = False
        Me.DGVSysteminformationen.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGVSysteminformationen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVSysteminformationen.ColumnHeadersVisible = False
        Me.DGVSysteminformationen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVSysteminformationen.Location = New System.Drawing.Point(0, 0)
        Me.DGVSysteminformationen.Name = "DGVSysteminformationen"
        Me.DGVSysteminformationen.ReadOnly = True
        Me.DGVSysteminformationen.RowHeadersVisible = False
        Me.DGVSysteminformationen.Size = New System.Drawing.Size(332, 264)
        Me.DGVSysteminformationen.TabIndex = 0
        '
        'Systeminformationen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(332, 264)
        Me.Controls.Add(Me.DGVSysteminformationen)
        Me.MinimizeBox = False
        Me.Name = "Systeminformationen"
        Me.Text = "Systeminfo"
        CType(Me.DGVSysteminformationen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DGVSysteminformationen As System.Windows.Forms.DataGridView

End Class
