''' <summary>
''' Declares the LABS class with an empty body, adding no members.
''' </summary>
Public Class LABS

End Class
