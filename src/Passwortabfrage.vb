''' <summary>
''' Compares the typed text with two passwords from My.Settings and opens Service1 or Service2
''' modally on a match. Otherwise it shows an error. The input box is cleared after every attempt.
''' </summary>
Public Class Passwortabfrage

Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
    Dim Eingabe As String

    Eingabe = txtEingabe.Text

    ' Cases are tested in order, so if both settings hold the same text, only Service1 opens.
    Select Case Eingabe
        Case My.Settings.PasswortService1
            Service1.ShowDialog()
            Me.Close()
        Case My.Settings.PasswortService2
            Service2.ShowDialog()
            Me.Close()
        Case Else
            lblMeldung.Text = "Passwort falsch."
    End Select
    txtEingabe.Clear()
    
End Sub

Private Sub cmdAbbrechen_Click(sender As Object, e As EventArgs) Handles cmdAbbrechen.Click
    lblMeldung.Text = ""
    Me.Close()
    

End Sub

Private Sub cmdNochmal_Click(sender As Object, e As EventArgs) Handles cmdNochmal.Click

    lblMeldung.Text = ""
    
End Sub
End Class
