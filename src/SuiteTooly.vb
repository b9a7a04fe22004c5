Public Class SuiteTooly

End Class
