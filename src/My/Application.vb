Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GALVOTOR.Haupt01
        End Sub

    End Class

End Namespace
