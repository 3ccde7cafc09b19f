' Each test puts content on the host and then opens the page fresh to see it come back: a tracking
' script through the settings save, and gallery images through files written straight into the
' site folder.
Imports System.IO

''' <summary>The Usage Tracking code and the Self Destruct image gallery.</summary>
<Collection("Host")>
Public Class UsageTrackingTests
    Private ReadOnly host As HostFixture

    Public Sub New(host As HostFixture)
        Me.host = host
    End Sub

    <Fact>
    Public Sub SavedTrackingCodeComesBackToTheEditor()
        Dim form = OpenValidForm(host)
        form.SetValue("HiddenUsageTrackingCode", "Write-Host ""tracked""")
        form.PostBack("SaveButton")

        Dim reopened As New PageForm(host.Url)
        ' The embedded double quotes must survive the save and the page's encoding unchanged, and
        ' the page script must still look up the editor's hidden field by id.
        Assert.Equal("Write-Host ""tracked""", reopened.Value("HiddenUsageTrackingCode"))
        Assert.Contains("getElementById(""HiddenUsageTrackingCode"")", reopened.Html)
    End Sub

    <Fact>
    Public Sub GalleryListsTheFolderImages()
        Dim folder = Path.Combine(host.WebRoot, "images", "selfdestruct")
        ' CreateDirectory does nothing if the folder exists, so repeated runs only overwrite the
        ' two files.
        Directory.CreateDirectory(folder)
        File.WriteAllBytes(Path.Combine(folder, "first.png"), Png)
        File.WriteAllBytes(Path.Combine(folder, "second.png"), Png)
        Dim form As New PageForm(host.Url)
        Dim thumbnails = form.Document.QuerySelectorAll("#RadImageGallery1 img")
        ' Thumbnails are expected in file name order with site-relative paths, and the second must
        ' open the viewer through imageNavigate.
        Assert.Equal({"/images/selfdestruct/first.png", "/images/selfdestruct/second.png"}, thumbnails.Select(Function(i) i.GetAttribute("src")))
        Assert.Contains("imageNavigate", thumbnails(1).GetAttribute("onclick"))
    End Sub
End Class
