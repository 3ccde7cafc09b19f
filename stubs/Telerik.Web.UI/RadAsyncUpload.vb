' Stand-in for the commercial Telerik.Web.UI library (its upload): own code, written from what the page calls.
' A file input; on postback a posted file whose extension is allowed is saved into TargetFolder and listed
' in UploadedFiles, others are refused. In the browser a choice calls the page functions named by the
' OnClient* properties, each as f(input, args) with args.get_fileName().

Public Class RadAsyncUpload
    Inherits WebControl
    Implements IPostBackDataHandler

    Public Property TargetFolder As String
    Public Property AllowedFileExtensions As String() = {}
    ''' <summary>
    ''' Stored but never read in this stub; in Telerik's control it sets how long uploaded temporary
    ''' files are kept.
    ''' </summary>
    Public Property TemporaryFileExpiration As TimeSpan
    ''' <summary>
    ''' Ignored here, since the stub always renders one file input, while Telerik's control uses it
    ''' to cap the number of file inputs.
    ''' </summary>
    Public Property MaxFileInputsCount As Integer
    Public Property Skin As String
    Public Property OnClientFileSelected As String
    Public Property OnClientFileUploaded As String
    Public Property OnClientFileUploadFailed As String
    Public Property OnClientFileUploadRemoved As String
    Public ReadOnly Property Localization As New AsyncUploadStrings
    Public ReadOnly Property UploadedFiles As New List(Of UploadedFile)

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Page.RegisterRequiresPostBack(Me)
    End Sub

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        Page.Form.Enctype = "multipart/form-data"
    End Sub

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Input
        End Get
    End Property

    Private Shared Function CallScript(name As String) As String
        Return If(String.IsNullOrEmpty(name), "", "if (typeof window['" & name & "'] == 'function') window['" & name & "'](this, args);")
    End Function

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        writer.AddAttribute(HtmlTextWriterAttribute.Type, "file")
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        writer.AddAttribute("accept", String.Join(",", AllowedFileExtensions))
        Dim allowed = "['" & String.Join("','", AllowedFileExtensions.Select(Function(extension) extension.ToLowerInvariant())) & "']"
        writer.AddAttribute(HtmlTextWriterAttribute.Onchange,
            "var name = this.value.split(/[\\/]/).pop(), args = { get_fileName: function () { return name; } };" &
            " if (!name) { " & CallScript(OnClientFileUploadRemoved) & " }" &
            " else if (" & allowed & ".indexOf(name.substring(name.lastIndexOf('.')).toLowerCase()) < 0) { " & CallScript(OnClientFileUploadFailed) & " this.value = ''; }" &
            " else { " & CallScript(OnClientFileSelected) & " " & CallScript(OnClientFileUploaded) & " }")
        MyBase.AddAttributesToRender(writer)
    End Sub

    Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
        Dim posted = Page.Request.Files(postDataKey)
        If posted Is Nothing OrElse String.IsNullOrEmpty(posted.FileName) Then Return False
        Dim name = IO.Path.GetFileName(posted.FileName)
        If Not AllowedFileExtensions.Contains(IO.Path.GetExtension(name), StringComparer.OrdinalIgnoreCase) Then Return False
        Dim folder = Page.MapPath(TargetFolder)
        IO.Directory.CreateDirectory(folder)
        posted.SaveAs(IO.Path.Combine(folder, name))
        UploadedFiles.Add(New UploadedFile With {.FileName = name})
        Return True
    End Function

    Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
    End Sub
End Class

Public Class UploadedFile
    Public Property FileName As String
End Class

Public Class AsyncUploadStrings
    Public Property [Select] As String
End Class
