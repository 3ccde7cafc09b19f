' Imitates a browser holding the page's form: each response is parsed into an HTML document, and
' Load rebuilds Fields from the form's inputs, so every post starts from what the server last
' rendered. Callers edit Fields through SetValue and Check, attach files, then post with Click or
' PostBack; both go through Post, which replaces Fields, Document and Html with the response. The
' HttpClient and its cookie container are shared by every instance, so cookies the server sets
' carry over between forms and tests.
Imports System.Net

''' <summary>
''' The page's form as a browser holds it: GET it, change fields, post it back with a button.
''' </summary>
Public Class PageForm
    Private Shared ReadOnly Client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()})
    Private ReadOnly url As String
    Private ReadOnly files As New Dictionary(Of String, Tuple(Of String, Byte()))
    ''' <summary>
    ''' A list rather than a dictionary, so fields keep the document order and a name may appear
    ''' more than once.
    ''' </summary>
    Public Fields As New List(Of KeyValuePair(Of String, String))
    Public Document As IHtmlDocument
    Public Html As String
    Public Status As HttpStatusCode

    Public Sub New(url As String)
        Me.url = url
        Load(Client.GetAsync(url).Result)
    End Sub

    Private Sub Load(response As HttpResponseMessage)
        Status = response.StatusCode
        Html = response.Content.ReadAsStringAsync().Result
        Document = New HtmlParser().ParseDocument(Html)
        Fields.Clear()
        ' Attached files are cleared with each response, so a file is posted only with the next
        ' post after AttachFile.
        files.Clear()
        For Each el In Document.QuerySelectorAll("form input, form select, form textarea")
            Dim name = el.GetAttribute("name")
            If name Is Nothing OrElse el.HasAttribute("disabled") Then Continue For
            Select Case el.LocalName
                Case "select"
                    ' As in a browser, a select posts its first option marked selected, or else
                    ' its first option, using the value attribute or else the option text.
                    Dim selected = el.QuerySelectorAll("option").FirstOrDefault(Function(o) o.HasAttribute("selected"))
                    If selected Is Nothing Then selected = el.QuerySelector("option")
                    If selected IsNot Nothing Then Fields.Add(New KeyValuePair(Of String, String)(name, If(selected.GetAttribute("value"), selected.TextContent)))
                Case "textarea"
                    Fields.Add(New KeyValuePair(Of String, String)(name, el.TextContent))
                Case Else
                    Dim type = If(el.GetAttribute("type"), "text").ToLowerInvariant()
                    If type = "submit" OrElse type = "image" OrElse type = "button" OrElse type = "file" Then Continue For
                    ' Unchecked boxes and radios are not posted; a checked one without a value
                    ' attribute posts "on", the browser default.
                    If (type = "checkbox" OrElse type = "radio") AndAlso Not el.HasAttribute("checked") Then Continue For
                    Fields.Add(New KeyValuePair(Of String, String)(name, If(el.GetAttribute("value"), If(type = "checkbox" OrElse type = "radio", "on", ""))))
            End Select
        Next
    End Sub

    ''' <summary>The value posted under name, or Nothing.</summary>
    Public Function Value(name As String) As String
        Return Fields.Where(Function(f) f.Key = name).Select(Function(f) f.Value).FirstOrDefault()
    End Function

    ''' <summary>Sets the value posted under name in its place (Nothing: not posted, as an unchecked box).</summary>
    Public Sub SetValue(name As String, value As String)
        ' The index is taken before removal so the new value keeps the field's place; with
        ' repeated names every copy goes and one value sits at the first one's place, so [a, b, a]
        ' becomes [a', b].
        Dim index = Fields.FindIndex(Function(f) f.Key = name)
        Fields.RemoveAll(Function(f) f.Key = name)
        If value IsNot Nothing Then Fields.Insert(If(index < 0, Fields.Count, index), New KeyValuePair(Of String, String)(name, value))
    End Sub

    ''' <summary>Checks or clears a check box as a click in the browser would.</summary>
    Public Sub Check(name As String, checked As Boolean)
        Dim box = Document.QuerySelector("input[name='" & name & "']")
        SetValue(name, If(checked, If(box.GetAttribute("value"), "on"), Nothing))
    End Sub

    Public Sub AttachFile(name As String, fileName As String, content As Byte())
        files(name) = Tuple.Create(fileName, content)
    End Sub

    ''' <summary>Posts the form back as a click on a submit or image button (name) would.</summary>
    Public Sub Click(name As String, Optional isImage As Boolean = False)
        Dim extra As New List(Of KeyValuePair(Of String, String))
        If isImage Then
            extra.Add(New KeyValuePair(Of String, String)(name & ".x", "1"))
            extra.Add(New KeyValuePair(Of String, String)(name & ".y", "1"))
        Else
            extra.Add(New KeyValuePair(Of String, String)(name, "1"))
        End If
        Post(extra)
    End Sub

    ''' <summary>Posts the form back as __doPostBack(target, argument) does (link buttons, auto postback).</summary>
    Public Sub PostBack(target As String, Optional argument As String = "")
        SetValue("__EVENTTARGET", target)
        SetValue("__EVENTARGUMENT", argument)
        Post(New List(Of KeyValuePair(Of String, String)))
    End Sub

    Private Sub Post(extra As List(Of KeyValuePair(Of String, String)))
        ' Button fields are appended for this post only and are never stored in Fields.
        Dim all = Fields.Concat(extra).ToList()
        Dim content As HttpContent
        ' Multipart only when files are attached: the fields go as text parts, then each file as a
        ' part carrying its file name.
        If files.Count = 0 Then
            content = New FormUrlEncodedContent(all)
        Else
            Dim multipart As New MultipartFormDataContent()
            For Each f In all
                multipart.Add(New StringContent(f.Value), f.Key)
            Next
            For Each f In files
                multipart.Add(New ByteArrayContent(f.Value.Item2), f.Key, f.Value.Item1)
            Next
            content = multipart
        End If
        Load(Client.PostAsync(url, content).Result)
    End Sub
End Class
