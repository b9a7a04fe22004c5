Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports Store

''' <summary>
''' Runs Form1 as My.Application does: the default instance that My.Forms holds, shown so that
''' Form1_Load runs its start-up checks against an update server made here on 127.0.0.1.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Plays the update server. Its prefix is added in the constructor, and it is stopped by
    ''' OpensWithoutTheChecksWhenTheServerIsUnreachable and closed in Dispose.
    ''' </summary>
    Private ReadOnly server As New HttpListener
    ''' <summary>
    ''' Keys are request paths with the leading slash dropped and unescaped, so
    ''' "/unsupported%20link.txt" finds "unsupported link.txt". Tests overwrite an entry before
    ''' calling Shown so that Form1_Load reads the new body.
    ''' </summary>
    Private ReadOnly files As New Dictionary(Of String, String) From {
        {"upgrade.txt", "false"}, {"unsupported link.txt", "https://updates.example/"}, {"unsupported.txt", "false"}}

    Public Sub New()
        ' Port 0 makes the system pick a free port. The listener is stopped again at once so that
        ' HttpListener can bind that port.
        Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim url As String = "http://127.0.0.1:" & CType(free.LocalEndpoint, IPEndPoint).Port & "/"
        free.Stop()
        server.Prefixes.Add(url)
        server.Start()
        ' A background thread does not keep the test process alive once the tests end.
        Dim serving As New Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
        ' These settings are shared by every Form1, so each test first points them at this server
        ' and at the light theme.
        Store.My.MySettings.Default.UpdateServer = url
        Store.My.MySettings.Default.DarkTheme = "0"
    End Sub

    ''' <summary>
    ''' Answers one request at a time until GetContext throws. The When filter swallows the
    ''' exception only once the listener has stopped listening, so errors while it still listens are
    ''' not swallowed.
    ''' </summary>
    Private Sub Serve()
        Try
            While True
                Dim context As HttpListenerContext = server.GetContext()
                Dim body As String = Nothing
                If files.TryGetValue(Uri.UnescapeDataString(context.Request.Url.AbsolutePath.Substring(1)), body) Then
                    Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(body)
                    context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                Else
                    context.Response.StatusCode = 404
                End If
                ' Closing the response sends it; without this the client would wait for the body.
                context.Response.Close()
            End While
        Catch ex As Exception When Not server.IsListening
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Dropping the default instance makes the next test's Shown create a new Form1, so
        ' Form1_Load runs again.
        Store.My.MyProject.Forms.Form1 = Nothing
        server.Close()
    End Sub

    Private Function Shown() As Form1
        ' Reading the default instance creates it when it is Nothing. Show raises Load, so the
        ' start-up checks finish before Shown returns.
        Dim form As Form1 = Store.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    ''' <summary>Raises a control's event as a user's click does, through its protected On... method.</summary>
    Private Shared Sub Raise(control As Control, method As String, e As EventArgs)
        ' NonPublic and Instance flags are needed because the On... methods are protected.
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Private Shared Function ShownPages(form As Form1) As String()
        ' Lists the eight pages; their order here fixes the order of the names returned.
        Dim pages As Control() = {form.HomeP11, form.HomeP21, form.Nouveautés2, form.Suites1, form.Labs1, form.About1, form.SuiteTooly1, form.XalyusUpgrade1}
        Return pages.Where(Function(page) page.Visible).Select(Function(page) page.Name).ToArray()
    End Function

    <Fact>
    Public Sub OpensOnTheHomePage()
        Dim form As Form1 = Shown()
        Assert.Equal("Elvemex Corporation - Store", form.Text)
        Assert.Equal({"HomeP11"}, ShownPages(form))
        Assert.Equal({form.Label1.Left, form.Label1.Width}, {form.Panel1.Left, form.Panel1.Width})
        Assert.Equal({form.Label5.Left, form.Label5.Width}, {form.Panel2.Left, form.Panel2.Width})
        Assert.Contains("administrateur", form.About1.Label5.Text)
    End Sub

    <Theory>
    <InlineData("true", True)>
    <InlineData("true" & vbLf, False)>
    Public Sub ShowsTheBannerOnlyWhenTheFlagIsExactlyTrue(upgrade As String, banner As Boolean)
        ' With a trailing line feed the banner stays hidden, so the flag must match "true"
        ' exactly.
        files("upgrade.txt") = upgrade
        Assert.Equal(banner, Shown().XalyusUpgrade1.Visible)
    End Sub

    <Fact>
    Public Sub OpensWithoutTheChecksWhenTheServerIsUnreachable()
        files("upgrade.txt") = "true"
        ' With the listener stopped, every request from Form1_Load fails. The handler catches any
        ' exception that reaches Application.ThreadException, so a null result shows Load dealt
        ' with the failure itself.
        server.Stop()
        Dim raised As Exception = Nothing
        Dim handler As ThreadExceptionEventHandler = Sub(sender, e) raised = e.Exception
        AddHandler Application.ThreadException, handler
        Try
            Assert.Equal({"HomeP11"}, ShownPages(Shown()))
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try
        Assert.Null(raised)
    End Sub

    <Theory>
    <InlineData("Label1", "HomeP11")>
    <InlineData("Label2", "Nouveautés2")>
    <InlineData("Label6", "Suites1")>
    <InlineData("Label8", "Labs1")>
    <InlineData("Label3", "About1")>
    Public Sub ATabShowsItsPageAloneAndMovesTheBar(tab As String, page As String)
        Dim form As Form1 = Shown()
        Dim label As Label = form.Controls(tab)
        ' Opening Suites first means the tab under test must change the page and bar, even for the
        ' Home tab.
        Raise(form.Label6, "OnClick", EventArgs.Empty)
        Raise(label, "OnClick", EventArgs.Empty)
        Assert.Equal({page}, ShownPages(form))
        Assert.Equal({label.Left, label.Width}, {form.Panel1.Left, form.Panel1.Width})
    End Sub

    <Fact>
    Public Sub PageTwoAndBackToPageOne()
        Dim form As Form1 = Shown()
        Raise(form.Label7, "OnClick", EventArgs.Empty)
        Assert.Equal({"HomeP21"}, ShownPages(form))
        Assert.Equal({form.Label7.Left, form.Label7.Width}, {form.Panel2.Left, form.Panel2.Width})
        Raise(form.Label5, "OnClick", EventArgs.Empty)
        Assert.Equal({"HomeP11"}, ShownPages(form))
        Assert.Equal({form.Label5.Left, form.Label5.Width}, {form.Panel2.Left, form.Panel2.Width})
    End Sub

    <Fact>
    Public Sub TheToolyPageOpensFromSuitesAndItsArrowReturns()
        Dim form As Form1 = Shown()
        Raise(form.Label6, "OnClick", EventArgs.Empty)
        ' Links(0) needs LinkLabel1 to hold at least one link.
        Raise(form.Suites1.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.Suites1.LinkLabel1.Links(0)))
        Assert.Equal({"SuiteTooly1"}, ShownPages(form))
        Raise(form.SuiteTooly1.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.Equal({"Suites1"}, ShownPages(form))
    End Sub

    <Fact>
    Public Sub TheBoxSwitchesTheTheme()
        Dim form As Form1 = Shown()
        Dim page As Color = Color.FromArgb(50, 50, 62)
        ' Setting Checked raises CheckedChanged, whose handler themes the default Form1, which is
        ' this form because Shown returned that instance.
        form.About1.CheckBox2.Checked = True
        Assert.Equal({page, page, Color.White}, {form.BackColor, form.Suites1.BackColor, form.Nouveautés2.Label1.ForeColor})
        Assert.Equal("1", Store.My.MySettings.Default.DarkTheme)
        form.About1.CheckBox2.Checked = False
        Assert.Equal({Color.White, Color.White, Color.Black}, {form.BackColor, form.Suites1.BackColor, form.Nouveautés2.Label1.ForeColor})
        Assert.Equal("0", Store.My.MySettings.Default.DarkTheme)
    End Sub

    <Theory>
    <InlineData("1", True)>
    <InlineData("", False)>
    Public Sub OpensInTheSavedTheme(saved As String, dark As Boolean)
        ' Set before Shown so that Load reads it; an empty string must give the light theme.
        Store.My.MySettings.Default.DarkTheme = saved
        Dim form As Form1 = Shown()
        Assert.Equal(dark, form.About1.CheckBox2.Checked)
        Assert.Equal(If(dark, Color.FromArgb(50, 50, 62), Color.White), form.HomeP11.BackColor)
        Assert.Equal(If(dark, Color.White, Color.Black), form.Nouveautés2.Label1.ForeColor)
    End Sub
End Class
