' Stand-in for the commercial Telerik.Web.UI library (its button): own code, written from what the page calls.
' A button showing Text; a click calls the page function named by OnClientClicked, then posts back and
' raises Click unless AutoPostBack is off.

Public Class RadButton
    Inherits WebControl
    Implements IPostBackEventHandler

    Public Property Text As String
    Public Property Skin As String
    Public Property OnClientClicked As String
    Public Property CausesValidation As Boolean = True
    Public Property AutoPostBack As Boolean = True
    Public Event Click As EventHandler

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Button
        End Get
    End Property

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        Dim script = ""
        If Not String.IsNullOrEmpty(OnClientClicked) Then
            script = "if (typeof window['" & OnClientClicked & "'] == 'function') window['" & OnClientClicked & "'](this, {});"
        End If
        If AutoPostBack Then
            Dim options As New PostBackOptions(Me, "") With {.PerformValidation = CausesValidation}
            script &= Page.ClientScript.GetPostBackEventReference(options) & ";"
        End If
        writer.AddAttribute(HtmlTextWriterAttribute.Onclick, script & "return false;")
        MyBase.AddAttributesToRender(writer)
    End Sub

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        writer.WriteEncodedText(Text)
    End Sub

    Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
        If CausesValidation Then Page.Validate()
        RaiseEvent Click(Me, EventArgs.Empty)
    End Sub
End Class
