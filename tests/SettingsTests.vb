' Each test starts from OpenValidForm so the required validators pass, changes a few values, and
' posts through a save button. It then checks both a freshly opened page and the XML settings file
' on the host. StoredValue reads that file anew on every call, so it sees the latest save. Because
' the tests share one host and one settings file, each asserts only values it set itself.
Imports System.IO
Imports System.Xml.Linq

''' <summary>Save writes the settings file when the validators pass, and opening the page shows them.</summary>
<Collection("Host")>
Public Class SettingsTests
    Private ReadOnly host As HostFixture

    Public Sub New(host As HostFixture)
        Me.host = host
    End Sub

    Private Function StoredValue(id As String) As String
        ' Single throws when the file has no setting with this id or has it twice, so a missing
        ' save fails the test here rather than returning an empty value.
        Return XDocument.Load(host.SettingsFile).Root.Elements("setting").Single(Function(s) s.Attribute("id").Value = id).Value
    End Function

    <Fact>
    Public Sub SavedValuesShowWhenThePageOpensAgain()
        Dim form = OpenValidForm(host)
        form.SetValue("InactivityTimeout", "45")
        form.SetValue("HideInbuiltTemplates", "True")
        form.SetValue("CodePage", "Windows-1252")
        form.SetValue("LocaleComboBox", "fr-FR")
        ' Checks boxes 1 and 3 and clears 0, 2 and 4, so the stored list must read "1,3".
        For i = 0 To 4
            form.Check("ShowRecentActivityGridTo$" & i, i = 1 OrElse i = 3)
        Next
        form.PostBack("SaveButton")

        Dim reopened As New PageForm(host.Url)
        Assert.Equal("45", reopened.Value("InactivityTimeout"))
        Assert.Equal("True", reopened.Value("HideInbuiltTemplates"))
        Assert.Equal("Windows-1252", reopened.Value("CodePage"))
        Assert.Equal("fr-FR", reopened.Value("LocaleComboBox"))
        ' Only checked boxes appear among the form fields, which is why the unchecked ones are
        ' absent from the expected keys.
        Assert.Equal({"ShowRecentActivityGridTo$1", "ShowRecentActivityGridTo$3"},
                     reopened.Fields.Where(Function(f) f.Key.StartsWith("ShowRecentActivityGridTo$")).Select(Function(f) f.Key))
        Assert.Equal("1,3", StoredValue("ShowRecentActivityGridTo"))
        Dim options = reopened.Document.QuerySelectorAll("select[name=LocaleComboBox] option")
        Dim locales = options.Select(Function(o) o.TextContent.Trim()).ToList()
        ' Locale names must already be in case-insensitive alphabetical order, and the next
        ' assertion requires each option value to be distinct.
        Assert.Equal(locales.OrderBy(Function(t) t, StringComparer.OrdinalIgnoreCase), locales)
        Assert.Equal(options.Length, options.Select(Function(o) o.GetAttribute("value")).Distinct().Count())
    End Sub

    <Fact>
    Public Sub RefusedValuesWriteNothingAndShowTheirMessages()
        ' A valid save first makes sure the settings file exists and gives a baseline that the
        ' refused post must leave unchanged character for character.
        OpenValidForm(host).PostBack("SaveButton")
        Dim saved = File.ReadAllText(host.SettingsFile)

        Dim form = OpenValidForm(host)
        form.SetValue("HBPingRequests", "abc")
        form.SetValue("InactivityTimeout", "")
        form.PostBack("SaveButton")
        Assert.Contains("Please enter a positive integer value for the Heartbeat Ping Requests", form.Document.GetElementById("ValidationSummary1").TextContent)
        Assert.Contains("Inactivity Time Out is a required field", form.Html)
        Assert.Equal(saved, File.ReadAllText(host.SettingsFile))
    End Sub

    <Fact>
    Public Sub SaveAndCloseSavesAndClosesTheWindow()
        Dim form = OpenValidForm(host)
        form.SetValue("SyslogServer", "syslog.example")
        form.PostBack("SaveCloseButton")
        Assert.Contains("window.close();", form.Html)
        Assert.Equal("syslog.example", StoredValue("SyslogServer"))
    End Sub

    <Fact>
    Public Sub PasswordPostedEmptyKeepsTheStoredOne()
        Dim form = OpenValidForm(host)
        form.SetValue("ProxyPassword", "first-secret")
        form.PostBack("SaveButton")

        Dim reopened As New PageForm(host.Url)
        ' The password box comes back empty, so posting the reopened form unchanged sends an empty
        ' password, which must not replace the stored one.
        Assert.Equal("", reopened.Value("ProxyPassword"))
        reopened.PostBack("SaveButton")
        Assert.Equal("first-secret", StoredValue("ProxyPassword"))
        Using client As New HttpClient()
            ' The settings file holds the password, and a request for it by URL must get 404.
            Assert.Equal(Net.HttpStatusCode.NotFound, client.GetAsync(New Uri(New Uri(host.Url), "/App_Data/SystemSettings.xml")).Result.StatusCode)
        End Using
    End Sub
End Class
