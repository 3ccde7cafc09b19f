' Stand-in for the commercial Telerik.Web.UI library (its rich text editor): own code, written from what the
' page calls. A textarea; the posted text is Content. The other settings are taken and not used.

Public Class RadEditor
    Inherits WebControl
    Implements IPostBackDataHandler

    Public Property Skin As String
    Public Property ToolsFile As String
    Public Property ToolbarMode As EditorToolbarMode
    Public Property StripFormattingOnPaste As EditorStripFormattingOptions
    Public Property NewLineMode As EditorNewLineModes
    Public Property EditModes As EditModes
    Public Property ContentFilters As EditorFilters
    Public ReadOnly Property CssFiles As New EditorCssFileCollection

    ''' <summary>
    ''' Content is exactly the posted text here; in Telerik the ContentFilters rewrite the HTML, for
    ''' example into XHTML, so the stored content can differ from what was typed.
    ''' </summary>
    Public Property Content As String
        Get
            Return If(CStr(ViewState("Content")), "")
        End Get
        Set(value As String)
            ViewState("Content") = value
        End Set
    End Property

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Textarea
        End Get
    End Property

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        MyBase.AddAttributesToRender(writer)
    End Sub

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        writer.WriteEncodedText(Content)
    End Sub

    Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
        Dim posted = postCollection(postDataKey)
        If posted Is Nothing OrElse posted = Content Then Return False
        Content = posted
        Return True
    End Function

    Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
    End Sub
End Class

Public Class EditorCssFile
    Public Property Value As String
End Class

Public Class EditorCssFileCollection
    Inherits Collections.ObjectModel.Collection(Of EditorCssFile)
End Class
