' Stand-in for the commercial Telerik.Web.UI library (its script and AJAX containers): own code, written
' from what the page calls. A plain postback replaces the partial updates.

''' <summary>A div around its children.</summary>
Public Class RadAjaxPanel
    Inherits Panel
End Class

''' <summary>Takes its settings and renders nothing.</summary>
Public Class RadAjaxManager
    Inherits Control

    Protected Overrides Sub Render(writer As HtmlTextWriter)
    End Sub
End Class

''' <summary>Renders nothing of its own: ASP.NET's own scripts serve the page.</summary>
Public Class RadScriptManager
    Inherits Control

    Protected Overrides Sub Render(writer As HtmlTextWriter)
    End Sub
End Class

''' <summary>Renders its children.</summary>
Public Class RadScriptBlock
    Inherits Control
End Class

''' <summary>Renders its children.</summary>
Public Class RadCodeBlock
    Inherits Control
End Class
