<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeP2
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 10)
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(76, 10)
        Me.Label5.Size = New System.Drawing.Size(172, 32)
        Me.Label5.Text = "Logiciel 7"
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
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(256, 10)
        Me.PictureBox5.Size = New System.Drawing.Size(64, 64)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(320, 10)
        Me.Label14.Size = New System.Drawing.Size(172, 32)
        Me.Label14.Text = "Logiciel 8"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.Location = New System.Drawing.Point(320, 42)
        Me.LinkLabel5.Size = New System.Drawing.Size(172, 32)
        Me.LinkLabel5.Text = "Bientôt disponible"
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(256, 80)
        Me.PictureBox10.Size = New System.Drawing.Size(236, 36)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'HomeP2
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.PictureBox10)
        Me.Size = New System.Drawing.Size(749, 482)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
End Class
