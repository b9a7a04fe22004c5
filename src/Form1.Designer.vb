<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuiteTooly1 = New Store.SuiteTooly()
        Me.Labs1 = New Store.LABS()
        Me.Nouveautés2 = New Store.Nouveautés()
        Me.Suites1 = New Store.Suites()
        Me.About1 = New Store.About()
        Me.Nouveautés1 = New Store.Nouveautés()
        Me.HomeP21 = New Store.HomeP2()
        Me.HomeP11 = New Store.HomeP1()
        Me.XalyusUpgrade1 = New Store.XalyusUpgrade()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Accueil"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(82, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nouveautés"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(318, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "A propos"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel1.Location = New System.Drawing.Point(8, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(72, 4)
        Me.Panel1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(9, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 26)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Tous les logiciels :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 19)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Page 1"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel2.Controls.Add(Me.Nouveautés1)
        Me.Panel2.Location = New System.Drawing.Point(8, 100)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(72, 3)
        Me.Panel2.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(195, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 23)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Suites"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(84, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 19)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Page 2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(261, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 23)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "LABS"
        '
        'SuiteTooly1
        '
        Me.SuiteTooly1.BackColor = System.Drawing.Color.White
        Me.SuiteTooly1.Location = New System.Drawing.Point(0, 40)
        Me.SuiteTooly1.Margin = New System.Windows.Forms.Padding(2)
        Me.SuiteTooly1.Name = "SuiteTooly1"
        Me.SuiteTooly1.Size = New System.Drawing.Size(749, 520)
        Me.SuiteTooly1.TabIndex = 14
        Me.SuiteTooly1.Visible = False
        '
        'Labs1
        '
        Me.Labs1.BackColor = System.Drawing.Color.White
        Me.Labs1.Location = New System.Drawing.Point(0, 40)
        Me.Labs1.Name = "Labs1"
        Me.Labs1.Size = New System.Drawing.Size(749, 520)
        Me.Labs1.TabIndex = 13
        Me.Labs1.Visible = False
        '
        'Nouveautés2
        '
        Me.Nouveautés2.BackColor = System.Drawing.Color.White
        Me.Nouveautés2.Location = New System.Drawing.Point(0, 40)
        Me.Nouveautés2.Name = "Nouveautés2"
        Me.Nouveautés2.Size = New System.Drawing.Size(749, 520)
        Me.Nouveautés2.TabIndex = 7
        Me.Nouveautés2.Visible = False
        '
        'Suites1
        '
        Me.Suites1.BackColor = System.Drawing.Color.White
        Me.Suites1.Location = New System.Drawing.Point(0, 40)
        Me.Suites1.Name = "Suites1"
        Me.Suites1.Size = New System.Drawing.Size(749, 520)
        Me.Suites1.TabIndex = 10
        Me.Suites1.Visible = False
        '
        'About1
        '
        Me.About1.BackColor = System.Drawing.Color.White
        Me.About1.Location = New System.Drawing.Point(0, 40)
        Me.About1.Name = "About1"
        Me.About1.Size = New System.Drawing.Size(749, 520)
        Me.About1.TabIndex = 8
        Me.About1.Visible = False
        '
        'Nouveautés1
        '
        Me.Nouveautés1.BackColor = System.Drawing.Color.White
        Me.Nouveautés1.Location = New System.Drawing.Point(-8, -50)
        Me.Nouveautés1.Name = "Nouveautés1"
        Me.Nouveautés1.Size = New System.Drawing.Size(749, 520)
        Me.Nouveautés1.TabIndex = 7
        Me.Nouveautés1.Visible = False
        '
        'HomeP21
        '
        Me.HomeP21.BackColor = System.Drawing.Color.White
        Me.HomeP21.Location = New System.Drawing.Point(0, 112)
        Me.HomeP21.Name = "HomeP21"
        Me.HomeP21.Size = New System.Drawing.Size(749, 482)
        Me.HomeP21.TabIndex = 12
        Me.HomeP21.Visible = False
        '
        'HomeP11
        '
        Me.HomeP11.BackColor = System.Drawing.Color.White
        Me.HomeP11.Location = New System.Drawing.Point(0, 112)
        Me.HomeP11.Name = "HomeP11"
        Me.HomeP11.Size = New System.Drawing.Size(749, 448)
        Me.HomeP11.TabIndex = 5
        '
        'XalyusUpgrade1
        '
        Me.XalyusUpgrade1.BackColor = System.Drawing.Color.White
        Me.XalyusUpgrade1.Location = New System.Drawing.Point(0, 46)
        Me.XalyusUpgrade1.Name = "XalyusUpgrade1"
        Me.XalyusUpgrade1.Size = New System.Drawing.Size(765, 133)
        Me.XalyusUpgrade1.TabIndex = 15
        Me.XalyusUpgrade1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(749, 560)
        Me.Controls.Add(Me.XalyusUpgrade1)
        Me.Controls.Add(Me.SuiteTooly1)
        Me.Controls.Add(Me.Labs1)
        Me.Controls.Add(Me.Nouveautés2)
        Me.Controls.Add(Me.Suites1)
        Me.Controls.Add(Me.About1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.HomeP21)
        Me.Controls.Add(Me.HomeP11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elvemex Corporation - Store"
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HomeP11 As Store.HomeP1
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Nouveautés1 As Store.Nouveautés
    Friend WithEvents Nouveautés2 As Store.Nouveautés
    Friend WithEvents About1 As Store.About
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Suites1 As Store.Suites
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HomeP21 As Store.HomeP2
    Friend WithEvents Label8 As Label
    Friend WithEvents Labs1 As LABS
    Friend WithEvents SuiteTooly1 As SuiteTooly
    Friend WithEvents XalyusUpgrade1 As XalyusUpgrade
End Class
