' Stand-in for the commercial Telerik.Web.UI library (its combo box): own code, written from what the page calls.
' A <select> whose options are the items; the posted value selects the item.

Public Class RadComboBox
    Inherits WebControl
    Implements IPostBackDataHandler

    Public Property Skin As String
    ''' <summary>
    ''' MaxHeight is never read here; in Telerik it caps the height of the drop-down list.
    ''' </summary>
    Public Property MaxHeight As Unit
    Public Property AutoPostBack As Boolean
    Public Property CausesValidation As Boolean = True
    Public Property Sort As RadComboBoxSort
    Public ReadOnly Property Items As New RadComboBoxItemCollection

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Select
        End Get
    End Property

    ''' <summary>The chosen item's value; until one is chosen, the first item's.</summary>
    Public Property SelectedValue As String
        Get
            Dim chosen = CStr(ViewState("SelectedValue"))
            If chosen Is Nothing AndAlso Items.Count > 0 Then Return Items(0).Value
            Return If(chosen, "")
        End Get
        Set(value As String)
            ViewState("SelectedValue") = value
        End Set
    End Property

    Public ReadOnly Property SelectedIndex As Integer
        Get
            Dim chosen = SelectedValue
            For i = 0 To Items.Count - 1
                If Items(i).Value = chosen Then Return i
            Next
            Return -1
        End Get
    End Property

    Public ReadOnly Property SelectedItem As RadComboBoxItem
        Get
            Dim index = SelectedIndex
            Return If(index < 0, Nothing, Items(index))
        End Get
    End Property

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        If AutoPostBack Then
            Dim options As New PostBackOptions(Me, "") With {.PerformValidation = CausesValidation}
            writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(options))
        End If
        MyBase.AddAttributesToRender(writer)
    End Sub

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        Dim shown As IEnumerable(Of RadComboBoxItem) = Items
        If Sort = RadComboBoxSort.Ascending Then shown = Items.OrderBy(Function(item) item.Text, StringComparer.OrdinalIgnoreCase)
        Dim selected = SelectedItem
        For Each item In shown
            writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
            If item Is selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
            If Not String.IsNullOrEmpty(item.ToolTip) Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
            writer.RenderBeginTag(HtmlTextWriterTag.Option)
            writer.WriteEncodedText(item.Text)
            writer.RenderEndTag()
        Next
    End Sub

    Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
        Dim posted = postCollection(postDataKey)
        If posted Is Nothing OrElse posted = SelectedValue Then Return False
        SelectedValue = posted
        Return True
    End Function

    ''' <summary>
    ''' Empty here, so a changed selection raises no server event; Telerik's combo box raises
    ''' SelectedIndexChanged for it.
    ''' </summary>
    Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
    End Sub
End Class

Public Class RadComboBoxItem
    Inherits Control

    Public Property Text As String = ""
    Public Property ToolTip As String
    ''' <summary>
    ''' ImageUrl is ignored in rendering here; Telerik shows the image beside the item's text.
    ''' </summary>
    Public Property ImageUrl As String
    Private itemValue As String

    ''' <summary>The item's value; its text where none is set.</summary>
    Public Property Value As String
        Get
            Return If(itemValue, Text)
        End Get
        Set(value As String)
            itemValue = value
        End Set
    End Property
End Class

Public Class RadComboBoxItemCollection
    Inherits Collections.ObjectModel.Collection(Of RadComboBoxItem)
End Class

Public Enum RadComboBoxSort
    None
    Ascending
End Enum
