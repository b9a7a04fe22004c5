Public Class Suites

End Class
