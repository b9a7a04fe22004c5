''' <summary>
''' Declares the XalyusUpgrade class with an empty body, adding no members.
''' </summary>
Public Class XalyusUpgrade

End Class
