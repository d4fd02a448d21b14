Imports System.Reflection
Imports GALVOTOR.My.MyProject

Public Class PruefstandTests

    ''' <summary>One tick of the Wait timer, as the timer raises it.</summary>
    Private Shared Sub Takt(ByVal h As GALVOTOR.Haupt01, Optional ByVal anzahl As Integer = 1)
        ' Calling the Timer's protected OnTick by reflection raises Tick at once on the UI thread,
        ' so each test counts its ticks exactly; the tests stop Wait right after Start so that no
        ' real tick interferes.
        Dim tick = GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Ui(Sub()
               For i = 1 To anzahl
                   tick.Invoke(h.Wait, {EventArgs.Empty})
               Next
           End Sub)
    End Sub

    <Fact>
    Sub SchnittstelleVerbindenAnzeigenTrennen()
        Dim h = Haupt()
        Ui(Sub() Assert.Contains(Port, h.ComboBox_Comport.Items.Cast(Of String)))
        Verbinden(h)
        Ui(Sub()
               Assert.Equal("Ok", h.lblRsStatus.Text)
               Assert.Equal(19200, h.SerialPort1.BaudRate)
               Assert.False(h.Button_Connect.Enabled)
           End Sub)
        ' Senden returns only once the handler has stored 321, so the display can be checked right
        ' away.
        Senden(321)
        Ui(Sub()
               Assert.Equal("321", h.lblDisplay.Text)
               Assert.Equal("4", h.staLabel4.Text)
               h.Button_Disconnect.PerformClick()
               Assert.False(h.SerialPort1.IsOpen)
               Assert.True(h.Button_Connect.Enabled)
               Assert.Equal("0", h.lblRsStatus.Text)
           End Sub)
    End Sub

    <Fact>
    Sub SchnittstelleNichtZuOeffnenSetztZurueck()
        Dim h = Haupt()
        Dim text As String = Nothing
        Ui(Sub()
               h.ComboBox_Comport.SelectedItem = Port
               ' Typing a device that does not exist after selecting the port makes the open fail;
               ' the error box is answered and the controls must be back in their disconnected
               ' state.
               h.ComboBox_Comport.Text = "/dev/ttyUSB-fehlt"
               Meldung(DialogResult.OK, Sub(t) text = t)
               h.Button_Connect.PerformClick()
               Assert.StartsWith("Achtung die Schnittstelle konnte nicht geöffnet werden!", text)
               Assert.True(h.Button_Connect.Enabled)
               Assert.False(h.Button_Disconnect.Enabled)
               Assert.True(h.ComboBox_Comport.Enabled)
           End Sub)
    End Sub

    <Fact>
    Sub ZugpruefungLaeuftDurchBisMessungFertig()
        Dim h = Haupt()
        Verbinden(h)
        Senden(520)
        Ui(Sub()
               Forms.Einstellungen_Daten.chkAuto.Checked = True
               h.txtZugkraft.Text = "4"
               h.cmdStart.PerformClick()
               h.Wait.Stop()
           End Sub)
        ' The tick counts trace the run: one tick to pulling, 17 more with 450 to the stop, 16 to
        ' pulling again, 32 to the request for 500.
        Takt(h)
        Ui(Sub() Assert.Equal("Z I E H E N", h.lblAblauf.Text))
        Senden(450)
        Takt(h, 17)
        Ui(Sub() Assert.Equal("S T O P", h.lblAblauf.Text))
        Takt(h, 16)
        Ui(Sub() Assert.Equal("Z I E H E N", h.lblAblauf.Text))
        Takt(h, 32)
        Ui(Sub() Assert.Equal("Zugkraft auf 500 erhöhen!", h.lblAblauf.Text))
        Warten(Function() VomProgramm().Contains("0a"))
        Senden(510)
        Takt(h)
        Ui(Sub() Assert.Equal("         Messung           Bremshaltekraft", h.lblAblauf.Text))
        Warten(Function() VomProgramm().Contains("14"))
        Takt(h, 30)
        Ui(Sub() Assert.Equal("   Prüfling entlasten!       Warten bis Messung fertig.", h.lblAblauf.Text))
        ' Ticking 180 - c more times is expected to end the measurement, leaving c at 0 and Wait
        ' stopped.
        Takt(h, 180 - c)
        Ui(Sub()
               Assert.Equal("Messung fertig", h.lblAblauf.Text)
               Assert.False(h.Wait.Enabled)
               Assert.Equal(0, c)
               ' Rmw1 keeps every third sample of Rmw: Rmw1(10) is Rmw(30) = 450 and Rmw1(40) is
               ' Rmw(120) = 510.
               For i = 0 To 60
                   Assert.Equal(Rmw(3 * i), Rmw1(i))
               Next
               Assert.Equal(450, Rmw1(10))
               Assert.Equal(510, Rmw1(40))
               ' Auto and the connection are reset because the forms' default instances are shared
               ' by all tests.
               Forms.Einstellungen_Daten.chkAuto.Checked = False
               h.Button_Disconnect.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Sub ZugpruefungStartschwelleLeereZugkraftUndAbbrechen()
        Dim h = Haupt()
        Verbinden(h)
        Dim text As String = Nothing
        Ui(Sub()
               ' An empty and a non-numeric Zugkraft both give the same message and leave Wait
               ' off.
               For Each eingabe In {"", "vier"}
                   text = Nothing
                   h.txtZugkraft.Text = eingabe
                   Meldung(DialogResult.OK, Sub(t) text = t)
                   h.cmdStart.PerformClick()
                   Assert.Equal("keine Zugkraft eingegeben", text)
                   Assert.False(h.Wait.Enabled)
               Next
               ' With a start value of 300, sending 299 over three ticks leaves c at 0, while 300
               ' and then 10, one tick each, bring it to 2.
               Forms.Service1.txtStartWert.Text = "300"
               h.txtZugkraft.Text = "4"
               h.cmdStart.PerformClick()
               h.Wait.Stop()
           End Sub)
        Senden(299)
        Takt(h, 3)
        Ui(Sub() Assert.Equal(0, c))
        Senden(300)
        Takt(h)
        Senden(10)
        Takt(h)
        Ui(Sub() Assert.Equal(2, c))
        Senden(510)
        Takt(h, 64)
        Ui(Sub()
               Assert.Equal(2, dd)
               ' Stop resets c and dd to 0, clears the status text and halts Wait; the start value
               ' is then set to 500.
               h.cmdStop.PerformClick()
               Assert.Equal(0, c)
               Assert.Equal(0, dd)
               Assert.Equal("", h.lblAblauf.Text)
               Assert.False(h.Wait.Enabled)
               Forms.Service1.txtStartWert.Text = "500"
               h.Button_Disconnect.PerformClick()
           End Sub)
    End Sub

End Class
