Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GALVOTOR.Haupt01
            ' Mono never raises SerialPort.DataReceived; the stand-in does (stubs/).
            DataReceivedStandIn.Hook(Global.GALVOTOR.Haupt01.SerialPort1)
        End Sub

    End Class

End Namespace
