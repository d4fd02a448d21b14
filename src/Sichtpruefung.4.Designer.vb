Partial Class Sichtpruefung
    Inherits System.Windows.Forms.Form

End Class
