' Stand-in for the commercial Telerik.Web.UI library (its colour picker): own code, written from what the
' page calls. A colour input; the posted colour is SelectedColor.

Public Class RadColorPicker
    Inherits WebControl
    Implements IPostBackDataHandler

    Public Property Skin As String
    ''' <summary>
    ''' Preset and EnableCustomColor are never read here, so the browser's colour input appears;
    ''' Telerik's picker shows the preset palette and allows custom colours only when enabled.
    ''' </summary>
    Public Property Preset As ColorPreset
    Public Property EnableCustomColor As Boolean

    Public Property SelectedColor As Drawing.Color
        Get
            Return Drawing.ColorTranslator.FromHtml(If(CStr(ViewState("SelectedColor")), ""))
        End Get
        Set(value As Drawing.Color)
            ViewState("SelectedColor") = Drawing.ColorTranslator.ToHtml(value)
        End Set
    End Property

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Input
        End Get
    End Property

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        Dim color = SelectedColor
        writer.AddAttribute(HtmlTextWriterAttribute.Type, "color")
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        writer.AddAttribute(HtmlTextWriterAttribute.Value, String.Format("#{0:x2}{1:x2}{2:x2}", color.R, color.G, color.B))
        MyBase.AddAttributesToRender(writer)
    End Sub

    Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
        Dim posted = postCollection(postDataKey)
        If String.IsNullOrEmpty(posted) Then Return False
        SelectedColor = Drawing.ColorTranslator.FromHtml(posted)
        Return True
    End Function

    Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
    End Sub
End Class

''' <summary>The palettes, named as the page's palette list names them.</summary>
Public Enum ColorPreset
    Apex
    Aspect
    Civic
    Concourse
    Equity
    Flow
    Foundry
    Median
    Metro
    [Module]
    Office
    Opulent
    Oriel
    Origin
    Paper
    Solstice
    Technic
    Trek
    Urban
    Verve
End Enum
