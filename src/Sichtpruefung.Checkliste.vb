' Holds a visual inspection checklist form whose answers are kept in string fields ending in _out
' and copied between those fields and the controls. Each question uses two radio buttons: the
' odd-numbered one means "in Ordnung" and the next one means "Mangel". A shared CheckedChanged
' handler writes the string, and Ausfuellen turns stored strings back into checked buttons. Load
' handlers fill the rope, wire, end connection and defect lists and show the stored choices, while
' button clicks copy list selections into the fields. The end connection choice can force a defect
' and lock GroupBox41, and closing the form offers to call Speichern.
Partial Public Class Sichtpruefung

    ''' <summary>
    ''' Restores the radio buttons from the stored _out strings. A field holding anything other than
    ''' the two exact strings, including Nothing or an empty string, leaves both buttons of its pair
    ''' as they are. Each Checked = True raises the pair's CheckedChanged handler, which writes the
    ''' same string back, so the round trip leaves the field unchanged.
    ''' </summary>
    Private Sub Ausfuellen()
        ' Each pair is keyed by the odd-numbered field: opt1_01_out = "Mangel" checks opt1_02, the
        ' even button, and no opt1_02_out field is read anywhere here.
        If opt1_01_out = "in Ordnung" Then
            opt1_01.Checked = True
        End If
        If opt1_01_out = "Mangel" Then
            opt1_02.Checked = True
        End If
        If opt1_03_out = "in Ordnung" Then
            opt1_03.Checked = True
        End If
        If opt1_03_out = "Mangel" Then
            opt1_04.Checked = True
        End If
        If opt1_05_out = "in Ordnung" Then
            opt1_05.Checked = True
        End If
        If opt1_05_out = "Mangel" Then
            opt1_06.Checked = True
        End If
        ' Section 2 covers six pairs, opt2_01 through opt2_12. Each branch must name the odd field
        ' and the matching odd or even button exactly, because a mismatched name restores the
        ' answer onto the wrong question without any error.
        If opt2_01_out = "in Ordnung" Then
            opt2_01.Checked = True
        End If
        If opt2_01_out = "Mangel" Then
            opt2_02.Checked = True
        End If
        If opt2_03_out = "in Ordnung" Then
            opt2_03.Checked = True
        End If
        If opt2_03_out = "Mangel" Then
            opt2_04.Checked = True
        End If
        If opt2_05_out = "in Ordnung" Then
            opt2_05.Checked = True
        End If
        If opt2_05_out = "Mangel" Then
            opt2_06.Checked = True
        End If
        If opt2_07_out = "in Ordnung" Then
            opt2_07.Checked = True
        End If
        If opt2_07_out = "Mangel" Then
            opt2_08.Checked = True
        End If
        If opt2_09_out = "in Ordnung" Then
            opt2_09.Checked = True
        End If
        If opt2_09_out = "Mangel" Then
            opt2_10.Checked = True
        End If
        If opt2_11_out = "in Ordnung" Then
            opt2_11.Checked = True
        End If
        If opt2_11_out = "Mangel" Then
            opt2_12.Checked = True
        End If
        If opt3_01_out = "in Ordnung" Then
            opt3_01.Checked = True
        End If
        If opt3_01_out = "Mangel" Then
            opt3_02.Checked = True
        End If
        If opt3_03_out = "in Ordnung" Then
            opt3_03.Checked = True
        End If
        If opt3_03_out = "Mangel" Then
            opt3_04.Checked = True
        End If
        If opt4_01_out = "in Ordnung" Then
            opt4_01.Checked = True
        End If
        If opt4_01_out = "Mangel" Then
            opt4_02.Checked = True
        End If
        If opt4_03_out = "in Ordnung" Then
            opt4_03.Checked = True
        End If
        If opt4_03_out = "Mangel" Then
            opt4_04.Checked = True
        End If
        If opt4_05_out = "in Ordnung" Then
            opt4_05.Checked = True
        End If
        If opt4_05_out = "Mangel" Then
            opt4_06.Checked = True
        End If
        If opt4_07_out = "in Ordnung" Then
            opt4_07.Checked = True
        End If
        If opt4_07_out = "Mangel" Then
            opt4_08.Checked = True
        End If
        If opt4_09_out = "in Ordnung" Then
            opt4_09.Checked = True
        End If
        If opt4_09_out = "Mangel" Then
            opt4_10.Checked = True
        End If
        If opt4_11_out = "in Ordnung" Then
            opt4_11.Checked = True
        End If
        If opt4_11_out = "Mangel" Then
            opt4_12.Checked = True
        End If
        If opt4_13_out = "in Ordnung" Then
            opt4_13.Checked = True
        End If
        If opt4_13_out = "Mangel" Then
            opt4_14.Checked = True
        End If
        If opt4_15_out = "in Ordnung" Then
            opt4_15.Checked = True
        End If
        If opt4_15_out = "Mangel" Then
            opt4_16.Checked = True
        End If
        ' Section 5 is the largest block, with fourteen pairs from opt5_01 to opt5_28. Adding a
        ' question means adding both branches here and a CheckedChanged handler below that writes
        ' the same field.
        If opt5_01_out = "in Ordnung" Then
            opt5_01.Checked = True
        End If
        If opt5_01_out = "Mangel" Then
            opt5_02.Checked = True
        End If
        If opt5_03_out = "in Ordnung" Then
            opt5_03.Checked = True
        End If
        If opt5_03_out = "Mangel" Then
            opt5_04.Checked = True
        End If
        If opt5_05_out = "in Ordnung" Then
            opt5_05.Checked = True
        End If
        If opt5_05_out = "Mangel" Then
            opt5_06.Checked = True
        End If
        If opt5_07_out = "in Ordnung" Then
            opt5_07.Checked = True
        End If
        If opt5_07_out = "Mangel" Then
            opt5_08.Checked = True
        End If
        If opt5_09_out = "in Ordnung" Then
            opt5_09.Checked = True
        End If
        If opt5_09_out = "Mangel" Then
            opt5_10.Checked = True
        End If
        If opt5_11_out = "in Ordnung" Then
            opt5_11.Checked = True
        End If
        If opt5_11_out = "Mangel" Then
            opt5_12.Checked = True
        End If
        If opt5_13_out = "in Ordnung" Then
            opt5_13.Checked = True
        End If
        If opt5_13_out = "Mangel" Then
            opt5_14.Checked = True
        End If
        If opt5_15_out = "in Ordnung" Then
            opt5_15.Checked = True
        End If
        If opt5_15_out = "Mangel" Then
            opt5_16.Checked = True
        End If
        If opt5_17_out = "in Ordnung" Then
            opt5_17.Checked = True
        End If
        If opt5_17_out = "Mangel" Then
            opt5_18.Checked = True
        End If
        If opt5_19_out = "in Ordnung" Then
            opt5_19.Checked = True
        End If
        If opt5_19_out = "Mangel" Then
            opt5_20.Checked = True
        End If
        If opt5_21_out = "in Ordnung" Then
            opt5_21.Checked = True
        End If
        If opt5_21_out = "Mangel" Then
            opt5_22.Checked = True
        End If
        If opt5_23_out = "in Ordnung" Then
            opt5_23.Checked = True
        End If
        If opt5_23_out = "Mangel" Then
            opt5_24.Checked = True
        End If
        If opt5_25_out = "in Ordnung" Then
            opt5_25.Checked = True
        End If
        If opt5_25_out = "Mangel" Then
            opt5_26.Checked = True
        End If
        If opt5_27_out = "in Ordnung" Then
            opt5_27.Checked = True
        End If
        If opt5_27_out = "Mangel" Then
            opt5_28.Checked = True
        End If
        ' Section 6 has five pairs. The rope and wire choices for this section are not restored
        ' here; they are kept in Seil_out and Draht_out and shown by the Load handlers and
        ' cmd6_01_Click.
        If opt6_01_out = "in Ordnung" Then
            opt6_01.Checked = True
        End If
        If opt6_01_out = "Mangel" Then
            opt6_02.Checked = True
        End If
        If opt6_03_out = "in Ordnung" Then
            opt6_03.Checked = True
        End If
        If opt6_03_out = "Mangel" Then
            opt6_04.Checked = True
        End If
        If opt6_05_out = "in Ordnung" Then
            opt6_05.Checked = True
        End If
        If opt6_05_out = "Mangel" Then
            opt6_06.Checked = True
        End If
        If opt6_07_out = "in Ordnung" Then
            opt6_07.Checked = True
        End If
        If opt6_07_out = "Mangel" Then
            opt6_08.Checked = True
        End If
        If opt6_09_out = "in Ordnung" Then
            opt6_09.Checked = True
        End If
        If opt6_09_out = "Mangel" Then
            opt6_10.Checked = True
        End If
        ' opt7_01 is restored before the Haken_out check below, so a stored Mangel is already
        ' selected by the time GroupBox41 is locked.
        If opt7_01_out = "in Ordnung" Then
            opt7_01.Checked = True
        End If
        If opt7_01_out = "Mangel" Then
            opt7_02.Checked = True
        End If
        ' Only disables GroupBox41. Unlike cmd7_01_Click, it does not check opt7_02, so the pair
        ' shows whatever opt7_01_out restored above.
        If Haken_out = "unzulässige Endverbindung" Then
            GroupBox41.Enabled = False
        End If
        ' The plaque pair uses its own strings instead of in Ordnung and Mangel. Checking either
        ' button raises pruef_01_CheckedChanged, which also rebuilds PruefText_out from the
        ' current lstMangel.Text.
        If opt0_01_out = "Plakette zugeteilt" Then
            opt0_01.Checked = True
        End If
        If opt0_01_out = "keine Plakette" Then
            opt0_02.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Asks whether to save whenever the form closes, including through the Beenden menu item. The
    ''' handler takes plain EventArgs, so it cannot cancel the close: answering No closes the form
    ''' without calling Speichern.
    ''' </summary>
    Private Sub Sichtprüfung_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Dim result As DialogResult = MessageBox.Show("Soll die Datei gesichert werden ? ", "Sicherung", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Speichern()
        End If
    End Sub
    ''' <summary>
    ''' Wired to both buttons of the pair, so one switch can raise it twice, once for the button
    ''' losing its check and once for the one gaining it. Both runs read only opt1_01 and store the
    ''' same result. Any state where opt1_01 is not checked, including neither button checked,
    ''' records Mangel.
    ''' </summary>
    Private Sub opt1_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt1_01.CheckedChanged, opt1_02.CheckedChanged
        If opt1_01.Checked() = True Then
            opt1_01_out = "in Ordnung"
        Else
            opt1_01_out = "Mangel"
        End If
    End Sub
    Private Sub opt1_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt1_03.CheckedChanged, opt1_04.CheckedChanged
        If opt1_03.Checked() = True Then
            opt1_03_out = "in Ordnung"
        Else
            opt1_03_out = "Mangel"
        End If
    End Sub
    Private Sub opt1_05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt1_05.CheckedChanged, opt1_06.CheckedChanged
        If opt1_05.Checked() = True Then
            opt1_05_out = "in Ordnung"
        Else
            opt1_05_out = "Mangel"
        End If
    End Sub
    Private Sub opt2_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt2_01.CheckedChanged, opt2_02.CheckedChanged
        If opt2_01.Checked() = True Then
            opt2_01_out = "in Ordnung"
        Else
            opt2_01_out = "Mangel"
        End If
    End Sub
    Private Sub opt2_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt2_03.CheckedChanged, opt2_04.CheckedChanged
        If opt2_03.Checked() = True Then
            opt2_03_out = "in Ordnung"
        Else
            opt2_03_out = "Mangel"
        End If
    End Sub
    Private Sub opt2_05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt2_05.CheckedChanged, opt2_06.CheckedChanged
        If opt2_05.Checked() = True Then
            opt2_05_out = "in Ordnung"
        Else
            opt2_05_out = "Mangel"
        End If
    End Sub
    Private Sub opt2_07_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt2_07.CheckedChanged, opt2_08.CheckedChanged
        If opt2_07.Checked() = True Then
            opt2_07_out = "in Ordnung"
        Else
            opt2_07_out = "Mangel"
        End If
    End Sub
    Private Sub opt2_09_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt2_09.CheckedChanged, opt2_10.CheckedChanged
        If opt2_09.Checked() = True Then
            opt2_09_out = "in Ordnung"
        Else
            opt2_09_out = "Mangel"
        End If
    End Sub
    Private Sub opt2_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt2_11.CheckedChanged, opt2_12.CheckedChanged
        If opt2_11.Checked() = True Then
            opt2_11_out = "in Ordnung"
        Else
            opt2_11_out = "Mangel"
        End If
    End Sub
    Private Sub opt3_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt3_01.CheckedChanged, opt3_02.CheckedChanged
        If opt3_01.Checked() = True Then
            opt3_01_out = "in Ordnung"
        Else
            opt3_01_out = "Mangel"
        End If
    End Sub
    Private Sub opt3_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt3_03.CheckedChanged, opt3_04.CheckedChanged
        If opt3_03.Checked() = True Then
            opt3_03_out = "in Ordnung"
        Else
            opt3_03_out = "Mangel"
        End If
    End Sub
    Private Sub opt4_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt4_01.CheckedChanged, opt4_02.CheckedChanged
        If opt4_01.Checked() = True Then
            opt4_01_out = "in Ordnung"
        Else
            opt4_01_out = "Mangel"
        End If
    End Sub
    Private Sub opt4_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt4_03.CheckedChanged, opt4_04.CheckedChanged
        If opt4_03.Checked() = True Then
            opt4_03_out = "in Ordnung"
        Else
            opt4_03_out = "Mangel"
        End If
    End Sub
    Private Sub opt4_05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt4_05.CheckedChanged, opt4_06.CheckedChanged
        If opt4_05.Checked() = True Then
            opt4_05_out = "in Ordnung"
        Else
            opt4_05_out = "Mangel"
        End If
    End Sub
    Private Sub opt4_07_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt4_07.CheckedChanged, opt4_08.CheckedChanged
        If opt4_07.Checked() = True Then
            opt4_07_out = "in Ordnung"
        Else
            opt4_07_out = "Mangel"
        End If
    End Sub
    Private Sub opt4_09_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt4_09.CheckedChanged, opt4_10.CheckedChanged
        If opt4_09.Checked() = True Then
            opt4_09_out = "in Ordnung"
        Else
            opt4_09_out = "Mangel"
        End If
    End Sub
    Private Sub opt4_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt4_11.CheckedChanged, opt4_12.CheckedChanged
        If opt4_11.Checked() = True Then
            opt4_11_out = "in Ordnung"
        Else
            opt4_11_out = "Mangel"
        End If
    End Sub
    Private Sub opt4_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt4_13.CheckedChanged, opt4_14.CheckedChanged
        If opt4_13.Checked() = True Then
            opt4_13_out = "in Ordnung"
        Else
            opt4_13_out = "Mangel"
        End If
    End Sub
    Private Sub opt4_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt4_15.CheckedChanged, opt4_16.CheckedChanged
        If opt4_15.Checked() = True Then
            opt4_15_out = "in Ordnung"
        Else
            opt4_15_out = "Mangel"
        End If
    End Sub
    ''' <summary>
    ''' Sections 2 to 7 repeat this pattern with one handler per pair. A new question needs a
    ''' handler here and matching branches in Ausfuellen, or its answer is saved but never shown
    ''' again.
    ''' </summary>
    Private Sub opt5_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_01.CheckedChanged, opt5_02.CheckedChanged
        If opt5_01.Checked() = True Then
            opt5_01_out = "in Ordnung"
        Else
            opt5_01_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_03.CheckedChanged, opt5_04.CheckedChanged
        If opt5_03.Checked() = True Then
            opt5_03_out = "in Ordnung"
        Else
            opt5_03_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_05.CheckedChanged, opt5_06.CheckedChanged
        If opt5_05.Checked() = True Then
            opt5_05_out = "in Ordnung"
        Else
            opt5_05_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_07_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_07.CheckedChanged, opt5_08.CheckedChanged
        If opt5_07.Checked() = True Then
            opt5_07_out = "in Ordnung"
        Else
            opt5_07_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_09_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_09.CheckedChanged, opt5_10.CheckedChanged
        If opt5_09.Checked() = True Then
            opt5_09_out = "in Ordnung"
        Else
            opt5_09_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_11.CheckedChanged, opt5_12.CheckedChanged
        If opt5_11.Checked() = True Then
            opt5_11_out = "in Ordnung"
        Else
            opt5_11_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_13.CheckedChanged, opt5_14.CheckedChanged
        If opt5_13.Checked() = True Then
            opt5_13_out = "in Ordnung"
        Else
            opt5_13_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_15.CheckedChanged, opt5_16.CheckedChanged
        If opt5_15.Checked() = True Then
            opt5_15_out = "in Ordnung"
        Else
            opt5_15_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_17_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_17.CheckedChanged, opt5_18.CheckedChanged
        If opt5_17.Checked() = True Then
            opt5_17_out = "in Ordnung"
        Else
            opt5_17_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_19.CheckedChanged, opt5_20.CheckedChanged
        If opt5_19.Checked() = True Then
            opt5_19_out = "in Ordnung"
        Else
            opt5_19_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_21_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_21.CheckedChanged, opt5_22.CheckedChanged
        If opt5_21.Checked() = True Then
            opt5_21_out = "in Ordnung"
        Else
            opt5_21_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_23.CheckedChanged, opt5_24.CheckedChanged
        If opt5_23.Checked() = True Then
            opt5_23_out = "in Ordnung"
        Else
            opt5_23_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_25.CheckedChanged, opt5_26.CheckedChanged
        If opt5_25.Checked() = True Then
            opt5_25_out = "in Ordnung"
        Else
            opt5_25_out = "Mangel"
        End If
    End Sub
    Private Sub opt5_27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt5_27.CheckedChanged, opt5_28.CheckedChanged
        If opt5_27.Checked() = True Then
            opt5_27_out = "in Ordnung"
        Else
            opt5_27_out = "Mangel"
        End If
    End Sub
    Private Sub opt6_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt6_01.CheckedChanged, opt6_02.CheckedChanged
        If opt6_01.Checked() = True Then
            opt6_01_out = "in Ordnung"
        Else
            opt6_01_out = "Mangel"
        End If
    End Sub
    Private Sub opt6_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt6_03.CheckedChanged, opt6_04.CheckedChanged
        If opt6_03.Checked() = True Then
            opt6_03_out = "in Ordnung"
        Else
            opt6_03_out = "Mangel"
        End If
    End Sub
    Private Sub opt6_05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt6_05.CheckedChanged, opt6_06.CheckedChanged
        If opt6_05.Checked() = True Then
            opt6_05_out = "in Ordnung"
        Else
            opt6_05_out = "Mangel"
        End If
    End Sub
    Private Sub opt6_07_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt6_07.CheckedChanged, opt6_08.CheckedChanged
        If opt6_07.Checked() = True Then
            opt6_07_out = "in Ordnung"
        Else
            opt6_07_out = "Mangel"
        End If
    End Sub
    Private Sub opt6_09_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt6_09.CheckedChanged, opt6_10.CheckedChanged
        If opt6_09.Checked() = True Then
            opt6_09_out = "in Ordnung"
        Else
            opt6_09_out = "Mangel"
        End If
    End Sub
    ''' <summary>
    ''' One of five handlers on MyBase.Load. It fills the rope list, sets the rope label to its
    ''' placeholder and then shows Seil_out. Text is set only after the items exist, so a stored
    ''' value equal to an entry can match it.
    ''' </summary>
    Private Sub lstSeil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label starts with this placeholder even when Seil_out holds a stored rope. It only
        ' shows a rope after cmd6_01 is clicked.
        lbl6_04.Text = "kein Seil / Draht gewählt"
        lstSeil.Items.Add("Windenseil 8 mm, 44,8 kN")
        lstSeil.Items.Add("Windenseil 10 mm, 70,1 kN")
        lstSeil.Items.Add("Windenseil 11 mm, 84,7 kN")
        lstSeil.Items.Add("Windenseil 12 mm, 101,0 kN")
        lstSeil.Items.Add("Windenseil 13 mm, 118,0 kN")
        lstSeil.Items.Add("Windenseil 14 mm, 137,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 8 mm, 65,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 9 mm, 80,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 10 mm, 98,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 11 mm, 118,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 12 mm, 137,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 13 mm, 158,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 14 mm, 174,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 15 mm, 201,0 kN")
        lstSeil.Items.Add("Windenseil hochverd. 16 mm, 232,0 kN")
        ' Faserseil is the only entry without a diameter and strength in its text.
        lstSeil.Items.Add("Faserseil")
        lstSeil.Text = Seil_out
    End Sub
    ''' <summary>
    ''' Fills the wire list and shows the stored Draht_out in the same way as the rope list, with
    ''' the items added before Text is set.
    ''' </summary>
    Private Sub lstDraht_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstDraht.Items.Add("keine")
        lstDraht.Items.Add("4/3xd")
        lstDraht.Items.Add("6/6xd")
        lstDraht.Items.Add("16/30xd")
        lstDraht.Text = Draht_out
    End Sub
    ''' <summary>
    ''' Confirms the rope and wire choice: both labels and both fields take the current selections
    ''' together. With no selection, SelectedItem is Nothing, which empties the label and sets the
    ''' matching field to Nothing.
    ''' </summary>
    Private Sub cmd6_01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd6_01.Click
        lbl6_04.Text = lstSeil.SelectedItem
        lbl6_05.Text = lstDraht.SelectedItem
        Seil_out = lstSeil.SelectedItem
        Draht_out = lstDraht.SelectedItem
    End Sub
    ''' <summary>
    ''' Only resets the two labels. Seil_out and Draht_out keep the last confirmed values.
    ''' </summary>
    Private Sub cmd6_02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd6_02.Click
        lbl6_04.Text = "kein Seil / Draht gewählt"
        lbl6_05.Text = ""
    End Sub
    ''' <summary>
    ''' Besides user clicks, cmd7_01_Click drives this pair. When it unchecks opt7_02 and opt7_01 is
    ''' not checked, no button is selected and this handler stores Mangel, because only a checked
    ''' opt7_01 yields in Ordnung.
    ''' </summary>
    Private Sub opt7_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt7_01.CheckedChanged, opt7_02.CheckedChanged
        If opt7_01.Checked() = True Then
            opt7_01_out = "in Ordnung"
        Else
            opt7_01_out = "Mangel"
        End If
    End Sub
    ''' <summary>
    ''' The third entry is the exact text that cmd7_01_Click and Ausfuellen compare against.
    ''' Renaming it here alone would stop the lock on GroupBox41.
    ''' </summary>
    Private Sub lstHaken_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstHaken.Items.Add("DIN Verpressung")
        lstHaken.Items.Add("Flämisches Auge")
        lstHaken.Items.Add("unzulässige Endverbindung")
        lstHaken.Items.Add("dev. Endverbindung - s.Bemerkungen")
        lstHaken.Text = Haken_out
    End Sub
    ''' <summary>
    ''' Stores the chosen end connection and applies its rule. For example, choosing unzulässige
    ''' Endverbindung checks opt7_02, so opt7_01_out becomes Mangel, and disables GroupBox41.
    ''' Choosing DIN Verpressung afterwards re-enables the group and unchecks opt7_02.
    ''' </summary>
    Private Sub cmd7_01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd7_01.Click
        lbl7_02.Text = lstHaken.SelectedItem
        ' Haken_out is set before the check below, so the comparison uses the new choice.
        ' Ausfuellen later compares the same field to restore the lock.
        Haken_out = lstHaken.SelectedItem
        If Haken_out = "unzulässige Endverbindung" Then
            opt7_02.Checked = True
            GroupBox41.Enabled = False
        Else
            ' Unchecking opt7_02 can leave neither button of the pair selected. opt7_01_out then
            ' stays Mangel until opt7_01 is picked.
            GroupBox41.Enabled = True
            opt7_02.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Puts the stored remarks back into the boxes. Setting Text raises the matching TextChanged
    ''' handler, which writes the same text back into the _out field.
    ''' </summary>
    Private Sub txt8_01_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt8_01.Text = txt8_01_out
        txt8_02.Text = txt8_02_out
        txt8_03.Text = txt8_03_out
        txt8_04.Text = txt8_04_out
    End Sub
    ''' <summary>
    ''' Runs on each edit and on the assignment in txt8_01_Load, so the field follows the box after
    ''' each change.
    ''' </summary>
    Private Sub txt8_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt8_01.TextChanged
        txt8_01_out = txt8_01.Text
    End Sub
    Private Sub txt8_02_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt8_02.TextChanged
        txt8_02_out = txt8_02.Text
    End Sub
    Private Sub txt8_03_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt8_03.TextChanged
        txt8_03_out = txt8_03.Text
    End Sub
    Private Sub txt8_04_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt8_04.TextChanged
        txt8_04_out = txt8_04.Text
    End Sub
    ''' <summary>
    ''' Rebuilds the report sentence and the plaque flag whenever either plaque button changes. The
    ''' sentence embeds lstMangel.Text as it is at that moment, so the defect level must be set with
    ''' cmd8_01 first; changing it afterwards leaves the old sentence. Example: with geringe shown,
    ''' PruefText_out reads zum Zeitpunkt der Prüfung wurden geringe Mängel festgestellt.
    ''' </summary>
    Private Sub pruef_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt0_01.CheckedChanged, opt0_02.CheckedChanged
        If opt0_01.Checked() = True Then
            PruefText_out = "zum Zeitpunkt der Prüfung wurden " + lstMangel.Text + " Mängel festgestellt."
        Else
            ' Any state without opt0_01 checked, including neither button checked, gives the
            ' advice-against sentence and keine Plakette.
            PruefText_out = "von einem weiteren Betrieb der Winde wird abgeraten."
        End If
        If opt0_01.Checked() = True Then
            opt0_01_out = "Plakette zugeteilt"
        Else
            opt0_01_out = "keine Plakette"
        End If
    End Sub
    ''' <summary>
    ''' Fills the defect-level list whose text pruef_01_CheckedChanged inserts into PruefText_out,
    ''' then shows the stored Mangel_out.
    ''' </summary>
    Private Sub lstMangel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstMangel.Items.Add("keine")
        lstMangel.Items.Add("geringe")
        lstMangel.Items.Add("erhebliche")
        lstMangel.Text = Mangel_out
    End Sub
    ''' <summary>
    ''' Copies the selection into the list's Text and into Mangel_out. PruefText_out is not rebuilt
    ''' here, only when a plaque button changes.
    ''' </summary>
    Private Sub cmd8_01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd8_01.Click
        lstMangel.Text = lstMangel.SelectedItem
        Mangel_out = lstMangel.SelectedItem
    End Sub
    ''' <summary>
    ''' Opens the print form through its default instance without closing this one. Show is not
    ''' modal, so both forms stay usable.
    ''' </summary>
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        Druck_Sichtpruef.Show()
    End Sub
    ''' <summary>
    ''' Closing here still runs Sichtprüfung_FormClosing, so the save prompt appears.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
