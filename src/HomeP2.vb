''' <summary>
''' Declares the HomeP2 class with an empty body, adding no members.
''' </summary>
Public Class HomeP2

End Class
