' Stand-in for the commercial Telerik.Web.UI library (tab strip and multi-page): own code, written from
' what the page calls. Every page view is rendered, only the selected one visible; a click on a tab shows
' its page view in the browser without a round trip, so that every tab's inputs are posted.

Public Class RadTabStrip
    Inherits WebControl
    Implements IPostBackDataHandler

    Private Const SelectScript As String =
        "function RadTabStrip_Select(link, field) {" &
        " var tabs = link.parentNode.parentNode.children;" &
        " for (var i = 0; i < tabs.length; i++) {" &
        "  var a = tabs[i].firstChild, view = document.getElementById(a.getAttribute('data-pageview')), on = a === link;" &
        "  tabs[i].className = on ? 'rtsSelected' : '';" &
        "  if (view) view.style.display = on ? '' : 'none';" &
        "  if (on) document.getElementById(field).value = i;" &
        " }" &
        " return false; }"

    Public Property Skin As String
    Public Property MultiPageID As String
    Public Property CausesValidation As Boolean
    Public ReadOnly Property Tabs As New RadTabCollection

    ''' <summary>The tab shown: the posted one, else the one marked Selected, else the first.</summary>
    Public Property SelectedIndex As Integer
        Get
            If ViewState("SelectedIndex") IsNot Nothing Then Return CInt(ViewState("SelectedIndex"))
            Dim marked = Tabs.FirstOrDefault(Function(tab) tab.Selected)
            Return If(marked Is Nothing, 0, Tabs.IndexOf(marked))
        End Get
        Set(value As Integer)
            ViewState("SelectedIndex") = value
        End Set
    End Property

    Private ReadOnly Property MultiPage As RadMultiPage
        Get
            Return TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
        End Get
    End Property

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "select", SelectScript, True)
        Dim pages = MultiPage
        If pages IsNot Nothing AndAlso SelectedIndex < Tabs.Count Then
            Dim view = pages.PageViews.FirstOrDefault(Function(v) v.ID = Tabs(SelectedIndex).PageViewID)
            If view IsNot Nothing Then pages.SelectedIndex = pages.PageViews.IndexOf(view)
        End If
    End Sub

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Div
        End Get
    End Property

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        Dim field = ClientID & "_SelectedIndex"
        writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
        writer.AddAttribute(HtmlTextWriterAttribute.Id, field)
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        writer.AddAttribute(HtmlTextWriterAttribute.Value, SelectedIndex.ToString())
        writer.RenderBeginTag(HtmlTextWriterTag.Input)
        writer.RenderEndTag()
        writer.AddStyleAttribute("list-style", "none")
        writer.AddStyleAttribute(HtmlTextWriterStyle.Padding, "0")
        writer.RenderBeginTag(HtmlTextWriterTag.Ul)
        Dim pages = MultiPage
        For i = 0 To Tabs.Count - 1
            If i = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsSelected")
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "inline-block")
            writer.AddStyleAttribute(HtmlTextWriterStyle.MarginRight, "12px")
            writer.RenderBeginTag(HtmlTextWriterTag.Li)
            Dim view = If(pages Is Nothing, Nothing, pages.FindControl(Tabs(i).PageViewID))
            writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
            writer.AddAttribute("data-pageview", If(view Is Nothing, Tabs(i).PageViewID, view.ClientID))
            writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "return RadTabStrip_Select(this, '" & field & "');")
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            writer.WriteEncodedText(Tabs(i).Text)
            writer.RenderEndTag()
            writer.RenderEndTag()
        Next
        writer.RenderEndTag()
    End Sub

    Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
        Dim posted As Integer
        If Integer.TryParse(postCollection(postDataKey), posted) AndAlso posted >= 0 Then SelectedIndex = posted
        Return False
    End Function

    Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
    End Sub
End Class

Public Class RadTab
    Inherits Control

    Public Property Text As String
    Public Property PageViewID As String
    Public Property Selected As Boolean
End Class

Public Class RadTabCollection
    Inherits Collections.ObjectModel.Collection(Of RadTab)
End Class

Public Class RadMultiPage
    Inherits WebControl

    ''' <summary>
    ''' A plain property here, so it is not kept across postbacks and is set again on each request
    ''' by the tab strip's OnPreRender; Telerik's multi-page keeps its selected index in view state.
    ''' </summary>
    Public Property SelectedIndex As Integer

    ''' <summary>The page views among the children, in order.</summary>
    Public ReadOnly Property PageViews As List(Of RadPageView)
        Get
            Return Controls.OfType(Of RadPageView)().ToList()
        End Get
    End Property

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Div
        End Get
    End Property
End Class

Public Class RadPageView
    Inherits WebControl

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Div
        End Get
    End Property

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        Dim pages = TryCast(Parent, RadMultiPage)
        If pages IsNot Nothing AndAlso pages.PageViews.IndexOf(Me) <> pages.SelectedIndex Then
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        End If
        MyBase.AddAttributesToRender(writer)
    End Sub
End Class
