' Each test drives the running page through PageForm against the host shared by the "Host"
' collection, so all tests see one server and one settings file. The first test checks the markup
' of a fresh page. The second runs the start script again on the same port and checks that it is
' refused without disturbing the live process. The third posts back a changed form and compares
' what comes back.
Imports System.Net

''' <summary>The page opens whole under the host, and a postback keeps what the user sees.</summary>
<Collection("Host")>
Public Class PageTests
    Private ReadOnly host As HostFixture

    Public Sub New(host As HostFixture)
        Me.host = host
    End Sub

    <Fact>
    Public Sub PageOpensWithEveryTabAndItsControls()
        Dim form As New PageForm(host.Url)
        Assert.Equal(HttpStatusCode.OK, form.Status)
        ' Each tab anchor names its view in data-pageview, and the next assertion requires the
        ' views under RadMultiPage1 to carry those ids in the same order.
        Dim tabs = form.Document.QuerySelectorAll("#RadTabStrip1 a")
        Assert.Equal(20, tabs.Length)
        Dim views = form.Document.QuerySelectorAll("#RadMultiPage1 > div")
        Assert.Equal(tabs.Select(Function(t) t.GetAttribute("data-pageview")), views.Select(Function(v) v.Id))
        ' Exactly one view may lack display:none in its style; a view with no style attribute
        ' counts as shown, because the missing attribute becomes an empty string.
        Assert.Single(views.Where(Function(v) Not If(v.GetAttribute("style"), "").Contains("display:none")))
        ' One control of each tab, in tab order.
        For Each id In {"SecurityGroupSyncPause", "RemoteInactivityTimeout", "APIKeyPage", "AuditArchiveActiveRows",
                        "BruteForceAttempts", "AsyncUpload2", "CheckUpdatesPage", "TestButton", "FolderOptionsPage",
                        "HACheckForImages", "HBPingRequests", "InactivityTimeout", "MobileAccessEnabled", "CodePage",
                        "SyncLinkedPasswordDeleteStatus", "PasswordResetPage", "ProxyPassword", "SelfDestructEncryptionKey",
                        "TrackingCodePosition", "UAPComboBox", "SaveButton", "SaveCloseButton", "HiddenUsageTrackingCode"}
            Assert.True(form.Document.GetElementById(id) IsNot Nothing, id & " is missing")
        Next
        Dim reportSizes = form.Document.QuerySelectorAll("option").Where(Function(o) o.TextContent.Trim() = "3.5 MB").ToList()
        Assert.All(reportSizes, Sub(o) Assert.Equal("3584", o.GetAttribute("value")))
        ' Assert.All passes on an empty list, so this guards against the 3.5 MB option not being
        ' found at all; its value 3584 is 3.5 × 1024.
        Assert.NotEmpty(reportSizes)
    End Sub

    <Fact>
    Public Sub StartingAgainOnTheSamePortFailsAndLeavesTheRunningPageToStop()
        ' The start script keeps the running process id under .run in a folder named by the port,
        ' so reading it first lets the test prove that a refused second start leaves it untouched.
        Dim pidFile = IO.Path.Combine(host.Root, ".run", New Uri(host.Url).Port.ToString(), "mono.pid")
        Dim running = IO.File.ReadAllText(pidFile)
        Assert.Throws(Of InvalidOperationException)(Function() host.Script("start.sh"))
        Assert.Equal(running, IO.File.ReadAllText(pidFile))
        Assert.Equal(HttpStatusCode.OK, New PageForm(host.Url).Status)
    End Sub

    <Fact>
    Public Sub PostBackKeepsEveryValueMarkupIncluded()
        Dim form As New PageForm(host.Url)
        form.SetValue("InactivityTimeout", "25")
        form.SetValue("PageTitle", "<b>Admin</b>")
        form.SetValue("RadTabStrip1", "5")
        form.Check("ShowRecentActivityGridTo$1", True)
        ' Fields whose names start with "__" are left out of the comparison; every other field
        ' must come back with the same value, including the title that holds markup.
        Dim before = form.Fields.Where(Function(f) Not f.Key.StartsWith("__")).ToList()
        ' Posting back through HideInbuiltTemplates rather than a save button is a plain round
        ' trip, and it must keep the tab choice of 5, which selects the BrandingPage view.
        form.PostBack("HideInbuiltTemplates")
        Assert.Equal(HttpStatusCode.OK, form.Status)
        Assert.Equal(before, form.Fields.Where(Function(f) Not f.Key.StartsWith("__")).ToList())
        Dim shown = form.Document.QuerySelectorAll("#RadMultiPage1 > div").Single(Function(v) Not If(v.GetAttribute("style"), "").Contains("display:none"))
        Assert.Equal("BrandingPage", shown.Id)
    End Sub
End Class
