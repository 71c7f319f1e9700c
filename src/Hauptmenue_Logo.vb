''' <summary>
''' Declares the class Hauptmenue_Logo with no members in this body.
''' </summary>
Public Class Hauptmenue_Logo

End Class
