Public Class SuiteTooly
    ''' <summary>
    ''' The back arrow: returns to the Suites page.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Form1.SuiteTooly1.Visible = False
        Form1.Suites1.Visible = True
    End Sub
End Class
