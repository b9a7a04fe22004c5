Public Class Suites
    ''' <summary>
    ''' Opens the Tooly suite's page in place of this one.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Form1.Suites1.Visible = False
        Form1.SuiteTooly1.Visible = True
    End Sub
End Class
