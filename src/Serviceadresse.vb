''' <summary>
''' Declares the Serviceadresse class, whose body here holds no members or logic.
''' </summary>
Public Class Serviceadresse

End Class
