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
End Class
