<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sichtpruefung
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents lblSpBezeichnung1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSpDatum As System.Windows.Forms.Label
    Friend WithEvents lblSpSerNum As System.Windows.Forms.Label
    Friend WithEvents lblSpTyp As System.Windows.Forms.Label
    Friend WithEvents lblSpName As System.Windows.Forms.Label
    Friend WithEvents lblDatum As System.Windows.Forms.Label
    Friend WithEvents lblSerNum As System.Windows.Forms.Label
    Friend WithEvents lblTyp As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents tabSichtprüfung As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents opt1_06 As System.Windows.Forms.RadioButton
    Friend WithEvents opt1_05 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents opt1_04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt1_03 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents opt1_02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt1_01 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl1_01 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents opt2_06 As System.Windows.Forms.RadioButton
    Friend WithEvents opt2_05 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents opt2_04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt2_03 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents opt2_02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt2_01 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl2_01 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents opt2_12 As System.Windows.Forms.RadioButton
    Friend WithEvents opt2_11 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents opt2_10 As System.Windows.Forms.RadioButton
    Friend WithEvents opt2_09 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents opt2_08 As System.Windows.Forms.RadioButton
    Friend WithEvents opt2_07 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl2_02 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents opt6_10 As System.Windows.Forms.RadioButton
    Friend WithEvents opt6_09 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents opt6_08 As System.Windows.Forms.RadioButton
    Friend WithEvents opt6_07 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents opt6_06 As System.Windows.Forms.RadioButton
    Friend WithEvents opt6_05 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents opt6_04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt6_03 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents opt6_02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt6_01 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl6_01 As System.Windows.Forms.Label
    Friend WithEvents lstSeil As System.Windows.Forms.ListBox
    Friend WithEvents cmd6_02 As System.Windows.Forms.Button
    Friend WithEvents cmd6_01 As System.Windows.Forms.Button
    Friend WithEvents lbl6_04 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents opt3_02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt3_01 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl3_01 As System.Windows.Forms.Label
    Friend WithEvents opt3_04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt3_03 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl4_03 As System.Windows.Forms.Label
    Friend WithEvents lbl4_02 As System.Windows.Forms.Label
    Friend WithEvents lbl4_01 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents opt4_04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4_03 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents opt4_02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4_01 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents opt4_16 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4_15 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents opt4_14 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4_13 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents opt4_12 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4_11 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents opt4_10 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4_09 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents opt4_08 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4_07 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents opt4_06 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4_05 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl5_03 As System.Windows.Forms.Label
    Friend WithEvents lbl5_02 As System.Windows.Forms.Label
    Friend WithEvents lbl5_01 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_01 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_10 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_09 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_08 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_07 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_06 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_05 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_04 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_03 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_20 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_19 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_18 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_17 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_16 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_15 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_14 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_13 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_12 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_11 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_28 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_27 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_26 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_25 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_24 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_23 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents opt5_22 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5_21 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents opt7_02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt7_01 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents txt8_01 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0_01 As System.Windows.Forms.Label
    Friend WithEvents opt0_01 As System.Windows.Forms.RadioButton
    Friend WithEvents opt0_02 As System.Windows.Forms.RadioButton
    Friend WithEvents lstDraht As System.Windows.Forms.ListBox
    Friend WithEvents lstHaken As System.Windows.Forms.ListBox
    Friend WithEvents cmd7_01 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FormularToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl6_03 As System.Windows.Forms.Label
    Friend WithEvents lbl6_02 As System.Windows.Forms.Label
    Friend WithEvents lbl6_05 As System.Windows.Forms.Label
    Friend WithEvents lbl7_02 As System.Windows.Forms.Label
    Friend WithEvents lbl7_01 As System.Windows.Forms.Label
    Friend WithEvents txt8_03 As System.Windows.Forms.TextBox
    Friend WithEvents txt8_02 As System.Windows.Forms.TextBox
    Friend WithEvents txt8_04 As System.Windows.Forms.TextBox
    Friend WithEvents lstMangel As System.Windows.Forms.ListBox
    Friend WithEvents cmd8_01 As System.Windows.Forms.Button
End Class
