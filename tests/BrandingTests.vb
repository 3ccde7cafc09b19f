' Uploads logos through the page's Branding fields with PageForm against the shared host, then
' checks both the files written under the web root and the src each logo image shows on a freshly
' loaded page.
Imports System.IO

''' <summary>The Branding tab's images: upload, restore, refused files.</summary>
<Collection("Host")>
Public Class BrandingTests
    Private ReadOnly host As HostFixture

    Public Sub New(host As HostFixture)
        Me.host = host
    End Sub

    Private Function ImageSource(form As PageForm, id As String) As String
        Return form.Document.GetElementById(id).GetAttribute("src")
    End Function

    ''' <summary>The dialog logo comes with a Save that a validator refuses; the next Save keeps it.</summary>
    <Fact>
    Public Sub UploadedLogoShowsAfterSaveAndRestoreBringsTheDefaultBack()
        Dim form = OpenValidForm(host)
        ' PageForm clears attached files once a response loads, so dialog.png is sent only with
        ' this refused Save; the later file check shows the upload was kept until the accepted
        ' Save.
        form.AttachFile("AsyncUpload2", "dialog.png", Png)
        form.SetValue("HiddenDialogLogoFileName", "dialog.png")
        form.SetValue("DialogLogoChanged", "True")
        form.SetValue("InactivityTimeout", "")
        form.PostBack("SaveButton")
        form.SetValue("InactivityTimeout", "45")
        form.AttachFile("AsyncUpload3", "mobile.png", Png)
        form.PostBack("SaveButton")
        Assert.True(File.Exists(Path.Combine(host.WebRoot, "images", "logos", "dialog.png")))
        Assert.True(File.Exists(Path.Combine(host.WebRoot, "mobile", "images", "mobile.png")))

        Dim reopened As New PageForm(host.Url)
        Assert.EndsWith("images/logos/dialog.png", ImageSource(reopened, "DialogLogo"))
        Assert.EndsWith("mobile/images/mobile.png", ImageSource(reopened, "MobileLogo"))
        ' An empty file name with the changed flag set clears the logo, which the page then shows
        ' as blank.gif.
        reopened.SetValue("HiddenDialogLogoFileName", "")
        reopened.SetValue("DialogLogoChanged", "True")
        reopened.PostBack("SaveButton")
        Assert.EndsWith("images/blank.gif", ImageSource(New PageForm(host.Url), "DialogLogo"))
    End Sub

    <Fact>
    Public Sub FileWithARefusedExtensionChangesNothing()
        Dim form = OpenValidForm(host)
        Dim before = ImageSource(form, "PasswordstateLogo")
        ' The txt extension must be refused: no file is written, and the logo src matches the one
        ' read before the Save.
        form.AttachFile("AsyncUpload1", "notes.txt", Text.Encoding.ASCII.GetBytes("not an image"))
        form.SetValue("TitleLogoChanged", "True")
        form.SetValue("HiddenTitleLogoFileName", "notes.txt")
        form.PostBack("SaveButton")
        Assert.False(File.Exists(Path.Combine(host.WebRoot, "images", "logos", "notes.txt")))
        Assert.Equal(before, ImageSource(New PageForm(host.Url), "PasswordstateLogo"))
    End Sub
End Class
