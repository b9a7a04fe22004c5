Public Class Nouveautés
    ''' <summary>
    ''' Theme check of the news tile: reads Form1.dark and colours Label1's text, then the back
    ''' colours of Label1, LinkLabel1, PictureBox5 and PictureBox3 (tile colour or white).
    ''' </summary>
    Public Sub checknews()
        Dim tile As Color = Color.White
        Label1.ForeColor = Color.Black
        If Form1.dark = 1 Then
            tile = Color.FromArgb(70, 70, 82)
            Label1.ForeColor = Color.White
        End If
        Label1.BackColor = tile
        LinkLabel1.BackColor = tile
        PictureBox5.BackColor = tile
        PictureBox3.BackColor = tile
    End Sub
End Class
