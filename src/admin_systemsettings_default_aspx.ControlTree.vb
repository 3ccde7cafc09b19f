' Builds the system-settings page's server control tree when the framework initializes the page.
' FrameworkInitialize calls __BuildControlTree, which appends the opening markup, the head, the
' form and the closing body and html markup to the page in render order. The form builder in turn
' appends the Telerik script manager, Ajax manager, script block and the MainPanel Ajax panel,
' with static literal fragments between them. Each builder creates one control, points the
' matching page field at it where there is one, attaches children through
' IParserAccessor.AddParsedSubObject, passes it to __PageInspector_SetTraceData and returns it to
' its caller.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Shared, so one string-resource handle serves every instance of the page class;
    ''' FrameworkInitialize passes it to SetStringResourcePointer with offset 0.
    ''' </summary>
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim formControl As New Global.System.Web.UI.HtmlControls.HtmlForm()
        ' The form1 field is set before any child is added, so the code-behind reaches the same
        ' form instance that ends up in the page tree.
        form1 = formControl
        formControl.ID = "form1"
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control8()
        Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager
        Dim literalAfterScriptManager As Global.System.Web.UI.LiteralControl
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager
        Dim literalAfterAjaxManager As Global.System.Web.UI.LiteralControl
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
        Dim literalAfterScriptBlock As Global.System.Web.UI.LiteralControl
        Dim mainPanelControl As Global.Telerik.Web.UI.RadAjaxPanel
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = formControl
        parser.AddParsedSubObject(openingLiteral)
        ' The script manager is added ahead of the Ajax manager, script block and MainPanel,
        ' because Telerik Ajax controls need a script manager on the page and children render in
        ' the order they are added.
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        literalAfterScriptManager = __BuildControl__control9()
        parser.AddParsedSubObject(literalAfterScriptManager)
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        literalAfterAjaxManager = __BuildControl__control46()
        parser.AddParsedSubObject(literalAfterAjaxManager)
        scriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        literalAfterScriptBlock = __BuildControl__control47()
        parser.AddParsedSubObject(literalAfterScriptBlock)
        mainPanelControl = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelControl)
        closingLiteral = __BuildControl__control1361()
        parser.AddParsedSubObject(closingLiteral)
        ' Five-slot array holding the control, Nothing, two integers and a flag, in the same shape
        ' each traced builder in this class uses.
        Dim traceData(4) As Object
        traceData(0) = formControl
        traceData(1) = Nothing
        traceData(2) = 19014
        traceData(3) = 274836
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return formControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1362() As Global.System.Web.UI.LiteralControl
        ' Closes body and html after the form; __BuildControlTree adds it last so no markup
        ' follows the end of the document.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 293850
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_systemsettings_default_aspx)
        ' Set before any control exists, so view state is encrypted on every request whatever
        ' individual controls ask for.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is initialized before the first control is created, so it is already in place
        ' while the tree is built.
        InitializeCulture()
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim headControl As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim literalAfterHead As Global.System.Web.UI.LiteralControl
        Dim formControl As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' Page-level order is opening literal, head, literal, form, closing literal;
        ' AddParsedSubObject appends, so this sequence is the rendered order.
        parser.AddParsedSubObject(openingLiteral)
        headControl = __BuildControlHead1()
        parser.AddParsedSubObject(headControl)
        literalAfterHead = __BuildControl__control7()
        parser.AddParsedSubObject(literalAfterHead)
        formControl = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        closingLiteral = __BuildControl__control1362()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        ' Building the tree inside FrameworkInitialize gives the page all of its controls before
        ' the Init stage runs on them.
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Me.ValidateRequestMode = Global.System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' False turns off name-based wiring of Page_ handlers such as Page_Load, so any such
            ' handler must be attached explicitly.
            Return False
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1748212134
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
