' Stand-in for the commercial Telerik.Web.UI library (its image gallery): own code, written from what the
' page calls. A thumbnail of each image file in ImagesFolderPath; a click on one calls the page function
' named by ClientSettings.ClientEvents.OnNavigating as f(img, args) with args.get_index().

Public Class RadImageGallery
    Inherits WebControl

    Private Shared ReadOnly ImageExtensions As String() = {".png", ".gif", ".jpg", ".jpeg", ".bmp"}

    Public Property RenderMode As RenderMode
    Public Property ImagesFolderPath As String
    Public Property DisplayAreaMode As ImageGalleryDisplayAreaMode
    ''' <summary>
    ''' ImageAreaSettings is never read, so its Height and ShowNextPrevImageButtons change nothing
    ''' here; in Telerik they size the large image area and show its previous and next buttons.
    ''' </summary>
    Public ReadOnly Property ImageAreaSettings As New ImageGalleryImageAreaSettings
    Public ReadOnly Property ClientSettings As New ImageGalleryClientSettings

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Div
        End Get
    End Property

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        Dim folder = Page.MapPath(ImagesFolderPath)
        If Not IO.Directory.Exists(folder) Then Return
        Dim images = IO.Directory.GetFiles(folder).
            Where(Function(f) ImageExtensions.Contains(IO.Path.GetExtension(f), StringComparer.OrdinalIgnoreCase)).
            OrderBy(Function(f) f, StringComparer.Ordinal).ToList()
        Dim navigating = ClientSettings.ClientEvents.OnNavigating
        For i = 0 To images.Count - 1
            writer.AddAttribute(HtmlTextWriterAttribute.Src, ImagesFolderPath.TrimEnd("/"c) & "/" & IO.Path.GetFileName(images(i)))
            writer.AddAttribute("data-index", i.ToString())
            writer.AddStyleAttribute(HtmlTextWriterStyle.Height, "80px")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Cursor, "pointer")
            If Not String.IsNullOrEmpty(navigating) Then
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick,
                    "if (typeof window['" & navigating & "'] == 'function') window['" & navigating & "'](this, { get_index: function () { return " & i & "; } });")
            End If
            writer.RenderBeginTag(HtmlTextWriterTag.Img)
            writer.RenderEndTag()
        Next
    End Sub
End Class

Public Class ImageGalleryImageAreaSettings
    Public Property ShowNextPrevImageButtons As Boolean
    Public Property Height As Unit
End Class

Public Class ImageGalleryClientSettings
    Public ReadOnly Property ClientEvents As New ImageGalleryClientEvents
End Class

Public Class ImageGalleryClientEvents
    Public Property OnNavigating As String
End Class

Public Enum ImageGalleryDisplayAreaMode
    Thumbnails
End Enum
