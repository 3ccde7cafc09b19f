' Builds the server controls for the last part of the system settings page. A required-field check
' guards the self-destruct encryption key, a summary reports failed checks in a pop-up, hidden
' text fields carry logo, background and tracking values through postbacks, and a client script
' sets up a code editor. Each named builder creates one control, stores it in the page member
' named like its ID, sets its properties and returns it. The literal builders return the fixed
' markup and whitespace that sits between those controls. The only builder that calls another is
' the code block builder, which takes the script literal as its single child.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns the whitespace that separates the surrounding controls, so the rendered markup keeps
    ''' the layout of the page source. Every literal builder here that holds only line breaks and
    ''' spaces does the same.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1346() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        ' Registers the new control with the page's trace helper along with a fixed set of values.
        ' Every builder in this file makes this same call just before returning.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 291251, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the check that fails when the field with ID SelfDestructEncryptionKey is empty on
    ''' submit.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRequiredFieldValidator30() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator30 = validator
        ' The page's skin is applied first, so the ID, target and message set on the following
        ' lines override any values a skin supplies.
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator30"
        ' ControlToValidate holds an ID, not a reference, and it is looked up in the validator's
        ' naming container when validation runs. Renaming the key field without changing this
        ' string breaks the check.
        validator.ControlToValidate = "SelfDestructEncryptionKey"
        ' With Display set to None, the validator shows nothing where it sits, and its
        ' ErrorMessage reaches the user only through the validation summary built below.
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Self Destruct Message Encryption Key is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 291261, 235, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1347() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("                               " & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 291496, 43, True})
        Return literal
    End Function

    ''' <summary>
    ''' Collects the error messages of the page's validators in the default group, including the
    ''' encryption key check above.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim summary As New Global.System.Web.UI.WebControls.ValidationSummary()
        ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        Dim summaryHeight As New Global.System.Web.UI.WebControls.Unit(67.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        summary.Height = summaryHeight
        ' With ShowSummary turned off on the next line, failed checks are reported only in a
        ' browser alert box that lists each ErrorMessage, not as text in the page.
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {summary, Nothing, 291539, 120, False})
        Return summary
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1348() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 291659, 11, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds a text box that is hidden from view but still posted back with the form, so server
    ''' code can read and write a file name in it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenTitleLogoFileName() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HiddenTitleLogoFileName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HiddenTitleLogoFileName"
        ' CausesValidation on a TextBox takes effect only when AutoPostBack is on. Keeping it off
        ' means a postback from this field would skip the required-field check.
        textBox.CausesValidation = False
        ' The style is written as a raw attribute, so the field is hidden only in the browser.
        ' Setting Visible to False instead would stop it from rendering, and its value would no
        ' longer be posted.
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 291670, 119, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1349() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 291789, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the hidden flag field for the title logo. The literal after it renders an HTML
    ''' comment saying this field records whether the user changed the title logo. The dialog,
    ''' mobile and background pairs below repeat this file-name plus flag pattern with the same
    ''' settings.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlTitleLogoChanged() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        TitleLogoChanged = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "TitleLogoChanged"
        textBox.CausesValidation = False
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 291798, 112, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1350() As Global.System.Web.UI.LiteralControl
        ' This text reaches the browser as an HTML comment and is visible in the page source. It
        ' has no effect on how the field behaves.
        Dim literal As New Global.System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Title Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 291910, 86, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenDialogLogoFileName() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HiddenDialogLogoFileName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HiddenDialogLogoFileName"
        textBox.CausesValidation = False
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 291996, 120, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1351() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 292116, 9, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlDialogLogoChanged() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        DialogLogoChanged = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "DialogLogoChanged"
        textBox.CausesValidation = False
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 292125, 113, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1352() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Dialog Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 292238, 87, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenMobileLogoFileName() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HiddenMobileLogoFileName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HiddenMobileLogoFileName"
        textBox.CausesValidation = False
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 292325, 120, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1353() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 292445, 9, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileLogoChanged() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        MobileLogoChanged = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MobileLogoChanged"
        textBox.CausesValidation = False
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 292454, 113, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1354() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Mobile Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 292567, 87, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenBackgroundFileName() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HiddenBackgroundFileName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HiddenBackgroundFileName"
        textBox.CausesValidation = False
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 292654, 120, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1355() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 292774, 9, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlBackgroundImageChanged() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        BackgroundImageChanged = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "BackgroundImageChanged"
        textBox.CausesValidation = False
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 292783, 118, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1356() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Background in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 292901, 86, True})
        Return literal
    End Function

    ''' <summary>
    ''' Another hidden text box with the same settings as the file-name fields. It holds a value
    ''' under the ID BrandingImageIndex, which is posted with the form.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlBrandingImageIndex() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        BrandingImageIndex = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "BrandingImageIndex"
        textBox.CausesValidation = False
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 292987, 114, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1357() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 293101, 11, True})
        Return literal
    End Function

    ''' <summary>
    ''' Uses an HTML text area rather than a TextBox, so the value can span several lines, which a
    ''' single-line text input cannot hold. Unlike the text boxes, no skin is applied and
    ''' CausesValidation is not set.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenUsageTrackingCode() As Global.System.Web.UI.HtmlControls.HtmlTextArea
        Dim textArea As New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        HiddenUsageTrackingCode = textArea
        textArea.ID = "HiddenUsageTrackingCode"
        ' Hidden by CSS for the same reason as the text boxes: the content stays in the form and
        ' is submitted on each postback.
        DirectCast(textArea, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textArea, Nothing, 293112, 88, False})
        Return textArea
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1358() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 293200, 12, True})
        Return literal
    End Function

    ''' <summary>
    ''' Returns the inline script that turns the element with id editor into an Ace editor in
    ''' PowerShell mode, 450 pixels high and 1170 pixels wide.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1359() As Global.System.Web.UI.LiteralControl
        ' The script runs as soon as the browser reaches it, so the editor element and the ace and
        ' jQuery ($) scripts must already appear above this point in the page. parseInt on these
        ' numeric literals returns them unchanged, so 450 stays 450.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        <script>" & vbCrLf &
            "            var editor = ace.edit(""editor"");" & vbCrLf &
            "            editor.setShowPrintMargin(false);" & vbCrLf &
            "            editor.getSession().setMode(""ace/mode/powershell""); //PowerShell Script" & vbCrLf &
            vbCrLf &
            "            $(""#editor"").height(parseInt(450));" & vbCrLf &
            "            $(""#editor"").width(parseInt(1170));" & vbCrLf &
            vbCrLf &
            "            //Give the editor focus so we can capture Ctrl-S" & vbCrLf &
            "            editor.focus();" & vbCrLf &
            "            editor.gotoLine(1);" & vbCrLf &
            "        </script>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 293268, 451, True})
        Return literal
    End Function

    ''' <summary>
    ''' Wraps the editor script in a Telerik RadCodeBlock whose only child is the literal returned
    ''' by the script builder.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        ' The script literal is built fresh each time this builder runs, so the code block owns
        ' its own instance instead of sharing one.
        Dim scriptLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control1359()
        Dim parser As Global.System.Web.UI.IParserAccessor = codeBlock
        ' AddParsedSubObject is the same path the page parser uses for nested markup. It adds the
        ' literal to the code block's child controls, so the script renders inside the block.
        parser.AddParsedSubObject(scriptLiteral)
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 293212, 530, False})
        Return codeBlock
    End Function

    ''' <summary>
    ''' Returns markup that closes two div elements opened by earlier markup on the page. It must
    ''' stay after the code block for the page's HTML to nest correctly.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1360() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 293742, 44, True})
        Return literal
    End Function
End Class
End Namespace
