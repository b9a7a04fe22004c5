''' <summary>
''' Declares the HomeP1 class with an empty body, adding no members.
''' </summary>
Public Class HomeP1

End Class
