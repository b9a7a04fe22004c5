<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SuiteTooly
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(749, 60)
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(10, 6)
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(70, 14)
        Me.Label4.Size = New System.Drawing.Size(400, 32)
        Me.Label4.Text = "Suite Tooly"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(30, 80)
        Me.PictureBox3.Size = New System.Drawing.Size(96, 96)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(136, 80)
        Me.Label1.Size = New System.Drawing.Size(300, 28)
        Me.Label1.Text = "Tooly"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 108)
        Me.Label2.Size = New System.Drawing.Size(300, 40)
        Me.Label2.Text = "Les outils de la suite Tooly."
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(136, 148)
        Me.Label8.Size = New System.Drawing.Size(300, 28)
        Me.Label8.Text = "Bientôt disponible"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(30, 190)
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(78, 190)
        Me.Label3.Size = New System.Drawing.Size(120, 48)
        Me.Label3.Text = "Gratuit"
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(202, 190)
        Me.PictureBox5.Size = New System.Drawing.Size(48, 48)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(250, 190)
        Me.Label5.Size = New System.Drawing.Size(120, 48)
        Me.Label5.Text = "En français"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(374, 190)
        Me.PictureBox6.Size = New System.Drawing.Size(48, 48)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(422, 190)
        Me.Label6.Size = New System.Drawing.Size(120, 48)
        Me.Label6.Text = "Léger"
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(546, 190)
        Me.PictureBox7.Size = New System.Drawing.Size(48, 48)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(594, 190)
        Me.Label7.Size = New System.Drawing.Size(120, 48)
        Me.Label7.Text = "Simple"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(20, 70)
        Me.PictureBox2.Size = New System.Drawing.Size(709, 180)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Location = New System.Drawing.Point(0, 270)
        Me.Panel2.Size = New System.Drawing.Size(749, 250)
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(20, 10)
        Me.PictureBox8.Size = New System.Drawing.Size(48, 48)
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(76, 10)
        Me.Label9.Size = New System.Drawing.Size(280, 24)
        Me.Label9.Text = "Outil 1"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(76, 34)
        Me.Label10.Size = New System.Drawing.Size(280, 24)
        Me.Label10.Text = "Inclus dans la suite Tooly"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(380, 10)
        Me.PictureBox9.Size = New System.Drawing.Size(48, 48)
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(436, 10)
        Me.Label11.Size = New System.Drawing.Size(280, 24)
        Me.Label11.Text = "Outil 2"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(436, 34)
        Me.Label12.Size = New System.Drawing.Size(280, 24)
        Me.Label12.Text = "Inclus dans la suite Tooly"
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(20, 80)
        Me.PictureBox10.Size = New System.Drawing.Size(48, 48)
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(76, 80)
        Me.Label13.Size = New System.Drawing.Size(280, 24)
        Me.Label13.Text = "Outil 3"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(76, 104)
        Me.Label14.Size = New System.Drawing.Size(280, 24)
        Me.Label14.Text = "Inclus dans la suite Tooly"
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(380, 80)
        Me.PictureBox11.Size = New System.Drawing.Size(48, 48)
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(436, 80)
        Me.Label15.Size = New System.Drawing.Size(280, 24)
        Me.Label15.Text = "Outil 4"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(436, 104)
        Me.Label16.Size = New System.Drawing.Size(280, 24)
        Me.Label16.Text = "Inclus dans la suite Tooly"
        '
        'SuiteTooly
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Size = New System.Drawing.Size(749, 520)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
