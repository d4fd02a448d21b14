''' <summary>
''' The discard button closes the Passwortabfrage form first, then this form.
''' </summary>
Public Class Service1

    Private Sub cmdVerwerfen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerwerfen.Click
        Passwortabfrage.Close()
        Me.Close()
    End Sub

End Class
