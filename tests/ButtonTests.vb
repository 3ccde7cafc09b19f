' Presses the page's server-side buttons through PageForm and checks what the re-rendered page
' shows, using loopback TCP listeners in place of a mail server for the test email.
Imports System.Net
Imports System.Net.Sockets

''' <summary>The buttons that post back to the server.</summary>
<Collection("Host")>
Public Class ButtonTests
    Private ReadOnly host As HostFixture

    Public Sub New(host As HostFixture)
        Me.host = host
    End Sub

    <Fact>
    Public Sub GenerateNewKeyGivesANewKeyEachTime()
        Dim form As New PageForm(host.Url)
        form.PostBack("GenerateNewSelfDestructKeyButton")
        Dim first = form.Value("SelfDestructEncryptionKey")
        form.PostBack("GenerateNewSelfDestructKeyButton")
        ' The new key must decode from Base64 to 32 bytes, and a second press must give a
        ' different one.
        Assert.Equal(32, Convert.FromBase64String(first).Length)
        Assert.NotEqual(first, form.Value("SelfDestructEncryptionKey"))
    End Sub

    <Fact>
    Public Sub VisibilityToggleShowsAndHidesTheSecretKeepingItsValue()
        Dim form As New PageForm(host.Url)
        form.SetValue("ProxyPassword", "typed-secret")
        ' isImage posts VisibilityButton.x and VisibilityButton.y, the fields by which an image
        ' button's click is recognised.
        form.Click("VisibilityButton", isImage:=True)
        Assert.Equal("text", form.Document.GetElementById("ProxyPassword").GetAttribute("type"))
        Assert.Equal("typed-secret", form.Value("ProxyPassword"))
        form.Click("VisibilityButton", isImage:=True)
        Assert.Equal("password", form.Document.GetElementById("ProxyPassword").GetAttribute("type"))
        Assert.Equal("typed-secret", form.Value("ProxyPassword"))
    End Sub

    <Fact>
    Public Sub SyslogExampleShowsTheDateInTheFormatOrThatItIsInvalid()
        Dim form As New PageForm(host.Url)
        form.SetValue("SyslogDateFormat", "yyyy")
        form.Click("SyslogFormatButton", isImage:=True)
        Assert.Equal(Date.Now.Year.ToString(), form.Document.GetElementById("SysLogDateExample").TextContent)
        ' A lone % is not a valid custom date format in .NET, so formatting throws and the page
        ' shows its invalid message.
        form.SetValue("SyslogDateFormat", "%")
        form.Click("SyslogFormatButton", isImage:=True)
        Assert.Equal("Invalid date format", form.Document.GetElementById("SysLogDateExample").TextContent)
    End Sub

    <Fact>
    Public Sub TestEmailIsSentThroughTheConfiguredServer()
        ' Port 0 lets the system choose a free port; LocalEndpoint then reports it for the
        ' PortNumber field.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' The wait starts before the postback so the mail the page sends during it is captured;
        ' its result is read only after the listener stops.
        Dim received = ReceiveOneMail(listener)
        Dim form As New PageForm(host.Url)
        form.SetValue("EmailServer", "127.0.0.1")
        form.SetValue("PortNumber", CType(listener.LocalEndpoint, IPEndPoint).Port.ToString())
        form.SetValue("MailTLS", "False")
        form.SetValue("UseMailboxtoSend", "False")
        form.SetValue("MB_SMTPAddress", "admin@example.org")
        form.PostBack("TestButton")
        listener.Stop() ' a postback that sent nothing ends the wait with an error
        Dim mail = received.Result
        Assert.Contains("MAIL FROM:<admin@example.org>", mail)
        Assert.Contains("Subject: Test Email", mail)
        Assert.Contains("A test email was sent to admin@example.org.", form.Html)
    End Sub

    <Fact>
    Public Sub TestEmailShowsTheErrorWhenTheServerRefuses()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' Starting and then stopping the listener yields a port on which nothing listens, so the
        ' page's connection is refused.
        Dim closedPort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim form As New PageForm(host.Url)
        form.SetValue("EmailServer", "127.0.0.1")
        form.SetValue("PortNumber", closedPort.ToString())
        form.SetValue("MB_SMTPAddress", "admin@example.org")
        form.PostBack("TestButton")
        Assert.Contains("The test email could not be sent: ", form.Html)
    End Sub
End Class
