<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeP1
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 10)
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(76, 10)
        Me.Label1.Size = New System.Drawing.Size(172, 32)
        Me.Label1.Text = "Logiciel 1"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(76, 42)
        Me.LinkLabel1.Size = New System.Drawing.Size(172, 32)
        Me.LinkLabel1.Text = "Bientôt disponible"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(12, 80)
        Me.PictureBox6.Size = New System.Drawing.Size(236, 36)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(256, 10)
        Me.PictureBox2.Size = New System.Drawing.Size(64, 64)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(320, 10)
        Me.Label4.Size = New System.Drawing.Size(172, 32)
        Me.Label4.Text = "Logiciel 2"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(320, 42)
        Me.LinkLabel2.Size = New System.Drawing.Size(172, 32)
        Me.LinkLabel2.Text = "Bientôt disponible"
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(256, 80)
        Me.PictureBox7.Size = New System.Drawing.Size(236, 36)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(500, 10)
        Me.PictureBox3.Size = New System.Drawing.Size(64, 64)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(564, 10)
        Me.Label8.Size = New System.Drawing.Size(172, 32)
        Me.Label8.Text = "Logiciel 3"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Location = New System.Drawing.Point(564, 42)
        Me.LinkLabel3.Size = New System.Drawing.Size(172, 32)
        Me.LinkLabel3.Text = "Bientôt disponible"
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(500, 80)
        Me.PictureBox8.Size = New System.Drawing.Size(236, 36)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(12, 140)
        Me.PictureBox4.Size = New System.Drawing.Size(64, 64)
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(76, 140)
        Me.Label10.Size = New System.Drawing.Size(172, 32)
        Me.Label10.Text = "Logiciel 4"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Location = New System.Drawing.Point(76, 172)
        Me.LinkLabel4.Size = New System.Drawing.Size(172, 32)
        Me.LinkLabel4.Text = "Bientôt disponible"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(12, 210)
        Me.PictureBox9.Size = New System.Drawing.Size(236, 36)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(256, 140)
        Me.PictureBox5.Size = New System.Drawing.Size(64, 64)
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(320, 140)
        Me.Label12.Size = New System.Drawing.Size(172, 32)
        Me.Label12.Text = "Logiciel 5"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.Location = New System.Drawing.Point(320, 172)
        Me.LinkLabel5.Size = New System.Drawing.Size(172, 32)
        Me.LinkLabel5.Text = "Bientôt disponible"
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(256, 210)
        Me.PictureBox10.Size = New System.Drawing.Size(236, 36)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(500, 140)
        Me.PictureBox11.Size = New System.Drawing.Size(64, 64)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(564, 140)
        Me.Label14.Size = New System.Drawing.Size(172, 32)
        Me.Label14.Text = "Logiciel 6"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.Location = New System.Drawing.Point(564, 172)
        Me.LinkLabel6.Size = New System.Drawing.Size(172, 32)
        Me.LinkLabel6.Text = "Bientôt disponible"
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(500, 210)
        Me.PictureBox12.Size = New System.Drawing.Size(236, 36)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'HomeP1
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.PictureBox12)
        Me.Size = New System.Drawing.Size(749, 448)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
End Class
