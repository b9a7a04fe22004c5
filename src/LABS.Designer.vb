<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LABS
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
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(20, 20)
        Me.PictureBox3.Size = New System.Drawing.Size(64, 64)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(84, 20)
        Me.Label2.Size = New System.Drawing.Size(290, 32)
        Me.Label2.Text = "Projet 1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(84, 52)
        Me.Label3.Size = New System.Drawing.Size(290, 32)
        Me.Label3.Text = "Un logiciel en cours de création."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(30, 95)
        Me.Button1.Size = New System.Drawing.Size(334, 30)
        Me.Button1.Text = "Bientôt disponible"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(20, 90)
        Me.PictureBox1.Size = New System.Drawing.Size(354, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(384, 20)
        Me.PictureBox5.Size = New System.Drawing.Size(64, 64)
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(448, 20)
        Me.Label13.Size = New System.Drawing.Size(290, 32)
        Me.Label13.Text = "Projet 2"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(448, 52)
        Me.Label14.Size = New System.Drawing.Size(290, 32)
        Me.Label14.Text = "Un logiciel en cours de création."
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(394, 95)
        Me.Button5.Size = New System.Drawing.Size(334, 30)
        Me.Button5.Text = "Bientôt disponible"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(384, 90)
        Me.PictureBox4.Size = New System.Drawing.Size(354, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'LABS
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Size = New System.Drawing.Size(749, 520)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
