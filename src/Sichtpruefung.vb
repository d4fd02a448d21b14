' When the form loads, it shows the name, type and serial number entered on Haupt01 plus the
' system date from Variablen1, then calls Ausfuellen.
Partial Public Class Sichtpruefung

    Private Sub Sichtpruefung_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '-- Übernahme Daten von Haupt01
        lblSpName.Text = Haupt01.txtName.Text
        lblSpTyp.Text = Haupt01.txtTyp.Text
        lblSpSerNum.Text = Haupt01.txtSerNum.Text
        lblSpDatum.Text = Variablen1.DatumSystem
        ' Ausfüllen
        Ausfuellen()

    End Sub

End Class
