' Runs the main window: clickable labels act as tabs, and each click shows one embedded page
' control, hides the others and lines an indicator panel up with the chosen label. Two methods
' restyle this form and every page to a dark or a light palette and record the choice in the
' DarkTheme setting and the dark field. Form1_Load calls one of them, picked by that setting.
' Form1_Load then fetches three text files from the UpdateServer address; their contents decide
' whether an end-of-support message appears and whether the XalyusUpgrade1 banner is shown. The
' theme methods and the tab handlers each name the same page controls one by one, so a new page
' must be added to both themes and to every tab handler.
Imports System.Net
Public Class Form1
    ''' <summary>
    ''' Current theme as a number: themedark sets 1, themewhite sets 0, and nothing else in this
    ''' form writes it. It mirrors the string DarkTheme setting ("1" or "0"), so the two stay in
    ''' step only while the theme methods are the only writers.
    ''' </summary>
    Public dark As Integer = 0

    ''' <summary>
    ''' Switches every themed control to the dark palette. Page surfaces get (50, 50, 62) and the
    ''' labels, link labels, buttons and picture boxes drawn on top of them get the lighter (70, 70,
    ''' 82), which gives a two-tone card look; text becomes white. Each assignment here has a
    ''' counterpart in themewhite, and a control left out of one method keeps the other theme's
    ''' colors after a switch.
    ''' </summary>
    Public Sub themedark()
        ' Storing the choice first lets Form1_Load read the same value on the next start and call
        ' this method again.
        My.Settings.DarkTheme = "1"
        dark = 1
        About1.BackColor = Color.FromArgb(50, 50, 62)
        About1.Label1.ForeColor = Color.White
        About1.Label2.ForeColor = Color.White
        About1.Label3.ForeColor = Color.White
        About1.Label5.ForeColor = Color.White
        HomeP11.BackColor = Color.FromArgb(50, 50, 62)
        HomeP11.Label1.ForeColor = Color.White
        HomeP11.Label4.ForeColor = Color.White
        HomeP11.Label8.ForeColor = Color.White
        HomeP11.Label10.ForeColor = Color.White
        HomeP11.Label12.ForeColor = Color.White
        HomeP11.Label14.ForeColor = Color.White
        HomeP11.Label1.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.Label4.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.Label8.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.Label10.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.Label12.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.Label14.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.LinkLabel1.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.LinkLabel2.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.LinkLabel3.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.LinkLabel4.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.LinkLabel5.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.LinkLabel6.BackColor = Color.FromArgb(70, 70, 82)
        ' Image buttons can't be recolored, so each gets the dark variant of its resource
        ' (Bouton2b, longbuttonb, icons8_left_96w, RectangleShapeB), and themewhite swaps back to
        ' the plain-named resource.
        HomeP11.PictureBox6.Image = My.Resources.Bouton2b
        HomeP11.PictureBox7.Image = My.Resources.Bouton2b
        HomeP11.PictureBox8.Image = My.Resources.Bouton2b
        HomeP11.PictureBox9.Image = My.Resources.Bouton2b
        HomeP11.PictureBox10.Image = My.Resources.Bouton2b
        HomeP11.PictureBox12.Image = My.Resources.Bouton2b
        HomeP11.PictureBox1.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.PictureBox2.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.PictureBox3.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.PictureBox4.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.PictureBox5.BackColor = Color.FromArgb(70, 70, 82)
        HomeP11.PictureBox11.BackColor = Color.FromArgb(70, 70, 82)
        ' These are this form's own tab labels; their background stays as designed and only the
        ' text color follows the theme.
        Label1.ForeColor = Color.White
        Label2.ForeColor = Color.White
        Label3.ForeColor = Color.White
        Label6.ForeColor = Color.White
        Label5.ForeColor = Color.White
        Label7.ForeColor = Color.White
        Label8.ForeColor = Color.White
        Me.BackColor = Color.FromArgb(50, 50, 62)
        Nouveautés2.BackColor = Color.FromArgb(50, 50, 62)
        Nouveautés2.PictureBox1.Image = My.Resources.longbuttonb
        Nouveautés2.PictureBox4.Image = My.Resources.longbuttonb
        Nouveautés2.Label2.ForeColor = Color.White
        Nouveautés2.Label3.ForeColor = Color.White
        Nouveautés2.Label13.ForeColor = Color.White
        Nouveautés2.Label14.ForeColor = Color.White
        Nouveautés2.Label2.BackColor = Color.FromArgb(70, 70, 82)
        Nouveautés2.Label3.BackColor = Color.FromArgb(70, 70, 82)
        Nouveautés2.Label13.BackColor = Color.FromArgb(70, 70, 82)
        Nouveautés2.Label14.BackColor = Color.FromArgb(70, 70, 82)
        Nouveautés2.Button1.BackColor = Color.FromArgb(70, 70, 82)
        Nouveautés2.Button5.BackColor = Color.FromArgb(70, 70, 82)
        ' Called between the two groups of Nouveautés2 color assignments in both theme methods.
        ' Keep it at this point when reordering, because moving it changes which colors are
        ' already in place when it runs.
        Nouveautés2.checknews()
        Nouveautés2.Label1.BackColor = Color.FromArgb(70, 70, 82)
        Nouveautés2.LinkLabel1.BackColor = Color.FromArgb(70, 70, 82)
        Nouveautés2.PictureBox5.BackColor = Color.FromArgb(70, 70, 82)
        Nouveautés2.PictureBox3.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.PictureBox1.Image = My.Resources.longbuttonb
        Suites1.PictureBox8.Image = My.Resources.longbuttonb
        Suites1.Label2.ForeColor = Color.White
        Suites1.Label3.ForeColor = Color.White
        Suites1.Label5.ForeColor = Color.White
        Suites1.Label6.ForeColor = Color.White
        Suites1.Label7.ForeColor = Color.White
        Suites1.Label8.ForeColor = Color.White
        Suites1.PictureBox5.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.PictureBox10.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.PictureBox9.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.PictureBox2.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.PictureBox3.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Label9.ForeColor = Color.White
        Suites1.Label10.ForeColor = Color.White
        Suites1.Label12.ForeColor = Color.White
        Suites1.Label12.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Label13.ForeColor = Color.White
        Suites1.Label13.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.LinkLabel1.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.LinkLabel2.BackColor = Color.FromArgb(70, 70, 82)
        ' In the dark theme both link labels are forced to white text; themewhite restores the (0,
        ' 120, 215) blue.
        Suites1.LinkLabel1.ForeColor = Color.White
        Suites1.LinkLabel2.ForeColor = Color.White
        Suites1.Label2.BackColor = Color.FromArgb(70, 70, 82)
        ' Suites1.Label1 and Label4 take the surface color rather than the card color, so they sit
        ' directly on the page background instead of on a card.
        Suites1.Label1.BackColor = Color.FromArgb(50, 50, 62)
        Suites1.Label3.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Label4.BackColor = Color.FromArgb(50, 50, 62)
        Suites1.Label5.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Label6.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Label7.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Label8.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Label9.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Label10.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Button1.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.Button5.BackColor = Color.FromArgb(70, 70, 82)
        Suites1.BackColor = Color.FromArgb(50, 50, 62)
        HomeP21.BackColor = Color.FromArgb(50, 50, 62)
        HomeP21.Label14.ForeColor = Color.White
        HomeP21.Label14.BackColor = Color.FromArgb(70, 70, 82)
        HomeP21.LinkLabel5.BackColor = Color.FromArgb(70, 70, 82)
        HomeP21.PictureBox10.Image = My.Resources.Bouton2b
        HomeP21.Label5.BackColor = Color.FromArgb(70, 70, 82)
        HomeP21.PictureBox6.Image = My.Resources.Bouton2b
        HomeP21.LinkLabel1.BackColor = Color.FromArgb(70, 70, 82)
        HomeP21.Label5.ForeColor = Color.White
        HomeP21.PictureBox1.BackColor = Color.FromArgb(70, 70, 82)
        HomeP21.PictureBox5.BackColor = Color.FromArgb(70, 70, 82)
        Labs1.BackColor = Color.FromArgb(50, 50, 62)
        Labs1.PictureBox1.BackColor = Color.FromArgb(50, 50, 62)
        Labs1.PictureBox4.BackColor = Color.FromArgb(50, 50, 62)
        Labs1.PictureBox5.BackColor = Color.FromArgb(70, 70, 82)
        Labs1.PictureBox3.BackColor = Color.FromArgb(70, 70, 82)
        Labs1.Label3.ForeColor = Color.White
        Labs1.Label2.ForeColor = Color.White
        Labs1.Label13.ForeColor = Color.White
        Labs1.Label14.ForeColor = Color.White
        Labs1.Label3.BackColor = Color.FromArgb(70, 70, 82)
        Labs1.Label2.BackColor = Color.FromArgb(70, 70, 82)
        Labs1.Label13.BackColor = Color.FromArgb(70, 70, 82)
        Labs1.Label14.BackColor = Color.FromArgb(70, 70, 82)
        Labs1.PictureBox1.Image = My.Resources.longbuttonb
        Labs1.PictureBox4.Image = My.Resources.longbuttonb
        Labs1.Button1.BackColor = Color.FromArgb(70, 70, 82)
        Labs1.Button5.BackColor = Color.FromArgb(70, 70, 82)
        ' The back-arrow icon switches to its white variant so it stays visible on the dark
        ' surface set on the next line.
        SuiteTooly1.PictureBox1.Image = My.Resources.icons8_left_96w
        SuiteTooly1.PictureBox1.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Panel1.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Label4.ForeColor = Color.White
        SuiteTooly1.Panel2.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.PictureBox2.Image = My.Resources.RectangleShapeB
        SuiteTooly1.PictureBox3.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.PictureBox4.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.PictureBox5.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.PictureBox6.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.PictureBox7.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.Label1.ForeColor = Color.White
        SuiteTooly1.Label1.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.Label2.ForeColor = Color.White
        SuiteTooly1.Label2.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.Label3.ForeColor = Color.White
        SuiteTooly1.Label3.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.Label5.ForeColor = Color.White
        SuiteTooly1.Label5.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.Label6.ForeColor = Color.White
        SuiteTooly1.Label6.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.Label7.ForeColor = Color.White
        SuiteTooly1.Label7.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.Label8.ForeColor = Color.White
        SuiteTooly1.Label8.BackColor = Color.FromArgb(70, 70, 82)
        SuiteTooly1.Label9.ForeColor = Color.White
        ' From Label9 onward, SuiteTooly1's labels and PictureBox8 to PictureBox11 sit on the page
        ' surface color, not the card color used for Label1 to Label8.
        SuiteTooly1.Label9.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Label12.ForeColor = Color.White
        SuiteTooly1.Label12.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Label14.ForeColor = Color.White
        SuiteTooly1.Label14.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Label16.ForeColor = Color.White
        SuiteTooly1.Label16.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Label10.ForeColor = Color.White
        SuiteTooly1.Label10.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Label11.ForeColor = Color.White
        SuiteTooly1.Label11.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Label13.ForeColor = Color.White
        SuiteTooly1.Label13.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.Label15.ForeColor = Color.White
        SuiteTooly1.Label15.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.PictureBox8.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.PictureBox9.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.PictureBox10.BackColor = Color.FromArgb(50, 50, 62)
        SuiteTooly1.PictureBox11.BackColor = Color.FromArgb(50, 50, 62)
        ' Only the banner's background and two labels are themed here; whether the banner is
        ' visible is decided in Form1_Load, not by the theme.
        XalyusUpgrade1.BackColor = Color.FromArgb(50, 50, 62)
        XalyusUpgrade1.Label1.ForeColor = Color.White
        XalyusUpgrade1.Label2.ForeColor = Color.White
    End Sub
    ''' <summary>
    ''' Light counterpart of themedark, touching the same controls. Surfaces and cards are both
    ''' plain White, so the two-tone card look disappears, and text becomes black.
    ''' </summary>
    Public Sub themewhite()
        My.Settings.DarkTheme = "0"
        dark = 0
        About1.BackColor = Color.White
        About1.Label1.ForeColor = Color.Black
        About1.Label2.ForeColor = Color.Black
        About1.Label3.ForeColor = Color.Black
        About1.Label5.ForeColor = Color.Black
        HomeP11.BackColor = Color.White
        HomeP11.Label1.ForeColor = Color.Black
        HomeP11.Label4.ForeColor = Color.Black
        HomeP11.Label8.ForeColor = Color.Black
        HomeP11.Label10.ForeColor = Color.Black
        HomeP11.Label12.ForeColor = Color.Black
        HomeP11.Label14.ForeColor = Color.Black
        HomeP11.Label1.BackColor = Color.White
        HomeP11.Label4.BackColor = Color.White
        HomeP11.Label8.BackColor = Color.White
        HomeP11.Label10.BackColor = Color.White
        HomeP11.Label12.BackColor = Color.White
        HomeP11.Label14.BackColor = Color.White
        HomeP11.LinkLabel1.BackColor = Color.White
        HomeP11.LinkLabel2.BackColor = Color.White
        HomeP11.LinkLabel3.BackColor = Color.White
        HomeP11.LinkLabel4.BackColor = Color.White
        HomeP11.LinkLabel5.BackColor = Color.White
        HomeP11.LinkLabel6.BackColor = Color.White
        HomeP11.PictureBox6.Image = My.Resources.Bouton2
        HomeP11.PictureBox7.Image = My.Resources.Bouton2
        HomeP11.PictureBox8.Image = My.Resources.Bouton2
        HomeP11.PictureBox9.Image = My.Resources.Bouton2
        HomeP11.PictureBox10.Image = My.Resources.Bouton2
        HomeP11.PictureBox12.Image = My.Resources.Bouton2
        HomeP11.PictureBox1.BackColor = Color.White
        HomeP11.PictureBox2.BackColor = Color.White
        HomeP11.PictureBox3.BackColor = Color.White
        HomeP11.PictureBox4.BackColor = Color.White
        HomeP11.PictureBox5.BackColor = Color.White
        HomeP11.PictureBox11.BackColor = Color.White
        Label7.ForeColor = Color.Black
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Me.BackColor = Color.White
        Nouveautés2.BackColor = Color.White
        Nouveautés2.PictureBox1.Image = My.Resources.longbutton
        Nouveautés2.PictureBox4.Image = My.Resources.longbutton
        Nouveautés2.Label2.ForeColor = Color.Black
        Nouveautés2.Label3.ForeColor = Color.Black
        Nouveautés2.Label13.ForeColor = Color.Black
        Nouveautés2.Label14.ForeColor = Color.Black
        Nouveautés2.Label2.BackColor = Color.White
        Nouveautés2.Label3.BackColor = Color.White
        Nouveautés2.Label13.BackColor = Color.White
        Nouveautés2.Label14.BackColor = Color.White
        Nouveautés2.Button1.BackColor = Color.White
        Nouveautés2.Button5.BackColor = Color.White
        Nouveautés2.checknews()
        Nouveautés2.Label1.BackColor = Color.White
        Nouveautés2.LinkLabel1.BackColor = Color.White
        Nouveautés2.PictureBox5.BackColor = Color.White
        Nouveautés2.PictureBox3.BackColor = Color.White
        Suites1.PictureBox1.Image = My.Resources.longbutton
        Suites1.PictureBox8.Image = My.Resources.longbutton
        Suites1.Label2.ForeColor = Color.Black
        Suites1.Label3.ForeColor = Color.Black
        Suites1.Label5.ForeColor = Color.Black
        Suites1.Label6.ForeColor = Color.Black
        Suites1.Label7.ForeColor = Color.Black
        Suites1.Label8.ForeColor = Color.Black
        Suites1.Label9.ForeColor = Color.Black
        Suites1.Label10.ForeColor = Color.Black
        Suites1.Label1.BackColor = Color.White
        Suites1.Label12.ForeColor = Color.Black
        Suites1.Label12.BackColor = Color.White
        Suites1.Label13.ForeColor = Color.Black
        Suites1.Label13.BackColor = Color.White
        Suites1.LinkLabel1.BackColor = Color.White
        Suites1.LinkLabel2.BackColor = Color.White
        ' (0, 120, 215) is the blue used for both link labels and both Suites1 buttons in the
        ' light theme, where White would hide them against the page.
        Suites1.LinkLabel1.ForeColor = Color.FromArgb(0, 120, 215)
        Suites1.LinkLabel2.ForeColor = Color.FromArgb(0, 120, 215)
        Suites1.PictureBox5.BackColor = Color.White
        Suites1.PictureBox10.BackColor = Color.White
        Suites1.PictureBox9.BackColor = Color.White
        Suites1.PictureBox2.BackColor = Color.White
        Suites1.PictureBox3.BackColor = Color.White
        Suites1.Label2.BackColor = Color.White
        Suites1.Label3.BackColor = Color.White
        Suites1.Label4.BackColor = Color.White
        Suites1.Label5.BackColor = Color.White
        Suites1.Label6.BackColor = Color.White
        Suites1.Label7.BackColor = Color.White
        Suites1.Label8.BackColor = Color.White
        Suites1.Label9.BackColor = Color.White
        Suites1.Label10.BackColor = Color.White
        ' Unlike the other pages' buttons, which turn White, Suites1's two buttons are colored
        ' blue in the light theme.
        Suites1.Button1.BackColor = Color.FromArgb(0, 120, 215)
        Suites1.Button5.BackColor = Color.FromArgb(0, 120, 215)
        Suites1.BackColor = Color.White
        HomeP21.BackColor = Color.White
        HomeP21.Label14.ForeColor = Color.Black
        HomeP21.Label14.BackColor = Color.White
        HomeP21.LinkLabel5.BackColor = Color.White
        HomeP21.PictureBox10.Image = My.Resources.Bouton2
        HomeP21.Label5.BackColor = Color.White
        HomeP21.PictureBox6.Image = My.Resources.Bouton2
        HomeP21.LinkLabel1.BackColor = Color.White
        HomeP21.Label5.ForeColor = Color.Black
        HomeP21.PictureBox1.BackColor = Color.White
        HomeP21.PictureBox5.BackColor = Color.White
        Labs1.BackColor = Color.White
        Labs1.PictureBox1.BackColor = Color.White
        Labs1.PictureBox4.BackColor = Color.White
        Labs1.PictureBox5.BackColor = Color.White
        Labs1.PictureBox3.BackColor = Color.White
        Labs1.Label3.ForeColor = Color.Black
        Labs1.Label2.ForeColor = Color.Black
        Labs1.Label13.ForeColor = Color.Black
        Labs1.Label14.ForeColor = Color.Black
        Labs1.Label3.BackColor = Color.White
        Labs1.Label2.BackColor = Color.White
        Labs1.Label13.BackColor = Color.White
        Labs1.Label14.BackColor = Color.White
        Labs1.PictureBox1.Image = My.Resources.longbutton
        Labs1.PictureBox4.Image = My.Resources.longbutton
        Labs1.Button1.BackColor = Color.White
        Labs1.Button5.BackColor = Color.White
        SuiteTooly1.PictureBox1.Image = My.Resources.icons8_left_96
        SuiteTooly1.PictureBox1.BackColor = Color.White
        SuiteTooly1.Panel1.BackColor = Color.White
        SuiteTooly1.Label4.ForeColor = Color.Black
        SuiteTooly1.Panel2.BackColor = Color.White
        SuiteTooly1.BackColor = Color.White
        SuiteTooly1.PictureBox4.BackColor = Color.White
        SuiteTooly1.PictureBox5.BackColor = Color.White
        SuiteTooly1.PictureBox6.BackColor = Color.White
        SuiteTooly1.PictureBox7.BackColor = Color.White
        SuiteTooly1.PictureBox2.Image = My.Resources.RectangleShape
        SuiteTooly1.PictureBox3.BackColor = Color.White
        SuiteTooly1.Label1.ForeColor = Color.Black
        SuiteTooly1.Label1.BackColor = Color.White
        SuiteTooly1.Label2.ForeColor = Color.Black
        SuiteTooly1.Label2.BackColor = Color.White
        SuiteTooly1.Label3.ForeColor = Color.Black
        SuiteTooly1.Label3.BackColor = Color.White
        SuiteTooly1.Label5.ForeColor = Color.Black
        SuiteTooly1.Label5.BackColor = Color.White
        SuiteTooly1.Label6.ForeColor = Color.Black
        SuiteTooly1.Label6.BackColor = Color.White
        SuiteTooly1.Label7.ForeColor = Color.Black
        SuiteTooly1.Label7.BackColor = Color.White
        SuiteTooly1.Label8.ForeColor = Color.Black
        SuiteTooly1.Label8.BackColor = Color.White
        SuiteTooly1.Label9.ForeColor = Color.Black
        SuiteTooly1.Label9.BackColor = Color.White
        SuiteTooly1.Label12.ForeColor = Color.Black
        SuiteTooly1.Label12.BackColor = Color.White
        SuiteTooly1.Label14.ForeColor = Color.Black
        SuiteTooly1.Label14.BackColor = Color.White
        SuiteTooly1.Label16.ForeColor = Color.Black
        SuiteTooly1.Label16.BackColor = Color.White
        SuiteTooly1.Label10.ForeColor = Color.Black
        SuiteTooly1.Label10.BackColor = Color.White
        SuiteTooly1.Label11.ForeColor = Color.Black
        SuiteTooly1.Label11.BackColor = Color.White
        SuiteTooly1.Label13.ForeColor = Color.Black
        SuiteTooly1.Label13.BackColor = Color.White
        SuiteTooly1.Label15.ForeColor = Color.Black
        SuiteTooly1.Label15.BackColor = Color.White
        SuiteTooly1.PictureBox8.BackColor = Color.White
        SuiteTooly1.PictureBox9.BackColor = Color.White
        SuiteTooly1.PictureBox10.BackColor = Color.White
        SuiteTooly1.PictureBox11.BackColor = Color.White
        XalyusUpgrade1.BackColor = Color.White
        XalyusUpgrade1.Label1.ForeColor = Color.Black
        XalyusUpgrade1.Label2.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Startup order: align the indicators, run the two page checks, apply the saved theme, then
    ''' query the update server. The theme is applied before the network calls, so the colors are
    ''' set even when a download fails and the rest of the block is skipped.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both indicators start under the two home tabs, Label1 and Label5, which both show
        ' HomeP11, the page visible at start-up.
        Panel1.Width = Label1.Width
        Panel1.Left = Label1.Left
        Panel2.Width = Label5.Width
        Panel2.Left = Label5.Left
        ' These run before the theme is applied, so anything they set up is present when the theme
        ' methods recolor the pages.
        Nouveautés2.checknews()
        About1.CheckUA()
        ' Any value other than "1", including an empty or unset setting, falls through to the
        ' light theme.
        If My.Settings.DarkTheme = "1" Then
            themedark()
            ' Sets the About page's check box to match the theme that was loaded, so it shows the
            ' saved choice when the page opens.
            About1.CheckBox2.Checked = True
        Else
            themewhite()
            About1.CheckBox2.Checked = False
        End If
        ' The three downloads run one after another while the form is still loading. Each one
        ' blocks until the reply arrives. If a request fails, DownloadString raises a
        ' WebException, and the requests and checks after it do not run: the form opens with
        ' neither the end-of-support message nor the banner.
        Using checkup As New WebClient, reason As New WebClient, upgrade As New WebClient
            Try
                ' The file name is appended directly to UpdateServer with no separator added, so
                ' that setting must end with "/"; otherwise the name joins onto the last path
                ' segment. "%20" is the URL encoding of a space, so the second file's name
                ' contains a space.
                Dim upgradeFlag As String = upgrade.DownloadString(My.Settings.UpdateServer & "upgrade.txt")
                Dim unsupportedLink As String = reason.DownloadString(My.Settings.UpdateServer & "unsupported%20link.txt")
                Dim unsupportedFlag As String = checkup.DownloadString(My.Settings.UpdateServer & "unsupported.txt")
                ' An exact string comparison: under VB's default binary Option Compare, a reply of
                ' "True" or "true" followed by a newline doesn't match, and no message is shown.
                If unsupportedFlag = "true" Then

                    ' Shown while Load is still running, so this modal box appears before the main
                    ' window and must be closed before the window opens. The downloaded link text
                    ' is appended after a line break exactly as received.
                    MsgBox("Store n'est plus supporté. Mettez à jour vers Xalyus Store gratuiement et simplement :" & vbNewLine & unsupportedLink, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly)

                End If
                ' The banner is only ever made visible here. No tab handler in this form hides or
                ' shows it, so once shown it stays visible for the session.
                If upgradeFlag = "true" Then
                    XalyusUpgrade1.Visible = True


                End If
            Catch ex As WebException
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Each tab handler follows the same pattern: move one indicator to the clicked label, then set
    ''' exactly one page Visible and the other six hidden. For example, if Label1 has Left 12 and
    ''' Width 70, Panel1 becomes Left 12 and Width 70, aligned horizontally with it.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Panel1.Width = Label1.Width
        Panel1.Left = Label1.Left
        HomeP11.Visible = True
        Nouveautés2.Visible = False
        About1.Visible = False
        Suites1.Visible = False
        HomeP21.Visible = False
        Labs1.Visible = False
        SuiteTooly1.Visible = False
    End Sub

    ''' <summary>
    ''' Shows Nouveautés2 and moves Panel1, leaving Panel2 wherever it last was.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Panel1.Width = Label2.Width
        Panel1.Left = Label2.Left
        HomeP11.Visible = False
        Nouveautés2.Visible = True
        About1.Visible = False
        Suites1.Visible = False
        HomeP21.Visible = False
        Labs1.Visible = False
        SuiteTooly1.Visible = False
    End Sub

    ''' <summary>
    ''' Shows About1, the page whose check box Form1_Load sets to match the theme.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Panel1.Width = Label3.Width
        Panel1.Left = Label3.Left
        HomeP11.Visible = False
        Nouveautés2.Visible = False
        About1.Visible = True
        Suites1.Visible = False
        HomeP21.Visible = False
        Labs1.Visible = False
        SuiteTooly1.Visible = False
    End Sub

    ''' <summary>
    ''' Shows Suites1. Like every other handler here, it hides SuiteTooly1, which none of these
    ''' handlers ever shows.
    ''' </summary>
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Panel1.Width = Label6.Width
        Panel1.Left = Label6.Left
        HomeP11.Visible = False
        About1.Visible = False
        Nouveautés2.Visible = False
        Suites1.Visible = True
        Labs1.Visible = False
        HomeP21.Visible = False
        SuiteTooly1.Visible = False
    End Sub

    ''' <summary>
    ''' Label7 and Label5 form the second tab group and move Panel2 instead of Panel1. A click in
    ''' one group leaves the other group's indicator in place, so both indicators stay on screen.
    ''' </summary>
    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Panel2.Width = Label7.Width
        Panel2.Left = Label7.Left
        HomeP11.Visible = False
        About1.Visible = False
        Nouveautés2.Visible = False
        Suites1.Visible = False
        HomeP21.Visible = True
        SuiteTooly1.Visible = False
        Labs1.Visible = False
    End Sub
    ''' <summary>
    ''' Shows the same page as Label1 but moves Panel2, so the same page can be opened from either
    ''' group.
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Panel2.Width = Label5.Width
        Panel2.Left = Label5.Left
        HomeP11.Visible = True
        About1.Visible = False
        Nouveautés2.Visible = False
        Suites1.Visible = False
        HomeP21.Visible = False
        Labs1.Visible = False
        SuiteTooly1.Visible = False
    End Sub

    ''' <summary>
    ''' Shows Labs1 and moves Panel1. Labs1 has its own colors in both theme methods, so it matches
    ''' the current theme when it appears.
    ''' </summary>
    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Panel1.Width = Label8.Width
        Panel1.Left = Label8.Left
        HomeP11.Visible = False
        Nouveautés2.Visible = False
        About1.Visible = False
        Suites1.Visible = False
        HomeP21.Visible = False
        Labs1.Visible = True
        SuiteTooly1.Visible = False
    End Sub

End Class
