<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Suites
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(20, 10)
        Me.Label1.Size = New System.Drawing.Size(709, 28)
        Me.Label1.Text = "Suite Tooly"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(20, 44)
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(68, 44)
        Me.Label2.Size = New System.Drawing.Size(181, 24)
        Me.Label2.Text = "Outil 1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(68, 68)
        Me.Label3.Size = New System.Drawing.Size(181, 24)
        Me.Label3.Text = "Inclus dans la suite"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(260, 44)
        Me.PictureBox3.Size = New System.Drawing.Size(48, 48)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(308, 44)
        Me.Label5.Size = New System.Drawing.Size(181, 24)
        Me.Label5.Text = "Outil 2"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(308, 68)
        Me.Label6.Size = New System.Drawing.Size(181, 24)
        Me.Label6.Text = "Inclus dans la suite"
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(500, 44)
        Me.PictureBox5.Size = New System.Drawing.Size(48, 48)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(548, 44)
        Me.Label7.Size = New System.Drawing.Size(181, 24)
        Me.Label7.Text = "Outil 3"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(548, 68)
        Me.Label8.Size = New System.Drawing.Size(181, 24)
        Me.Label8.Text = "Inclus dans la suite"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(30, 106)
        Me.Button1.Size = New System.Drawing.Size(320, 30)
        Me.Button1.Text = "Bientôt disponible"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(20, 100)
        Me.PictureBox1.Size = New System.Drawing.Size(340, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(380, 110)
        Me.LinkLabel1.Size = New System.Drawing.Size(200, 24)
        Me.LinkLabel1.Text = "Voir la suite Tooly"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(20, 170)
        Me.Label4.Size = New System.Drawing.Size(709, 28)
        Me.Label4.Text = "Suite 2"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(20, 204)
        Me.PictureBox9.Size = New System.Drawing.Size(48, 48)
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(68, 204)
        Me.Label9.Size = New System.Drawing.Size(181, 24)
        Me.Label9.Text = "Outil 1"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(68, 228)
        Me.Label10.Size = New System.Drawing.Size(181, 24)
        Me.Label10.Text = "Inclus dans la suite"
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(260, 204)
        Me.PictureBox10.Size = New System.Drawing.Size(48, 48)
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(308, 204)
        Me.Label12.Size = New System.Drawing.Size(181, 24)
        Me.Label12.Text = "Outil 2"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(308, 228)
        Me.Label13.Size = New System.Drawing.Size(181, 24)
        Me.Label13.Text = "Inclus dans la suite"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(30, 266)
        Me.Button5.Size = New System.Drawing.Size(320, 30)
        Me.Button5.Text = "Bientôt disponible"
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox8.Size = New System.Drawing.Size(340, 42)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(380, 270)
        Me.LinkLabel2.Size = New System.Drawing.Size(200, 24)
        Me.LinkLabel2.Text = "Bientôt disponible"
        '
        'Suites
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Size = New System.Drawing.Size(749, 520)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
