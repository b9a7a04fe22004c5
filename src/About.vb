Public Class About
    ''' <summary>
    ''' Says on Label5 whether Store runs with administrator rights.
    ''' </summary>
    Public Sub CheckUA()
        If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
            Label5.Text = "Store s'exécute en tant qu'administrateur."
        Else
            Label5.Text = "Store ne s'exécute pas en tant qu'administrateur."
        End If
    End Sub

    ''' <summary>
    ''' The dark theme box: ticked runs Form1.themedark, cleared runs Form1.themewhite.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            Form1.themedark()
        Else
            Form1.themewhite()
        End If
    End Sub
End Class
