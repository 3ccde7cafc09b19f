' Builds the top of the system settings page as a tree of server controls: the doctype and opening
' html tag, a head with a title and two script includes, the body opener with Telerik script and
' AJAX managers, a script block of client functions, the layout divs, and a tab strip whose twenty
' tabs switch the page views of RadMultiPage1. Each control with an ID is stored in the page field
' of that name, and skinnable controls have ApplyStyleSheetSkin run before their properties are
' set. Callers attach the returned controls through AddParsedSubObject or a collection's Add, and
' that call order is the order the markup renders in.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Emits the raw start of the response: a line break, the HTML5 doctype and the opening html
    ''' tag with the XHTML namespace. A LiteralControl writes its text unencoded, so whatever is
    ''' typed here goes straight into the page. DebuggerNonUserCode, on each builder in this file,
    ''' makes the debugger step over these methods.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 548, 66, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the page header and stores it in Head1, so page code reaches this same object through
    ''' that field. Children go in through IParserAccessor because AddParsedSubObject is an explicit
    ''' interface member of Control. The three calls fix the order inside the rendered head:
    ''' indentation, then title, then script tags. HtmlHead writes its own opening and closing head
    ''' tags, which is why neither control2 nor control7 contains them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim head As New Global.System.Web.UI.HtmlControls.HtmlHead()
        Head1 = head
        head.ID = "Head1"
        Dim parser As Global.System.Web.UI.IParserAccessor = head
        parser.AddParsedSubObject(__BuildControl__control3())
        parser.AddParsedSubObject(__BuildControl__control4())
        ' The script includes come last in the head, so jQuery and the Ace editor are loaded
        ' before the client script in RadScriptBlock1 runs. That script's usageTrackingEditor and
        ' load handler look for the global ace object.
        parser.AddParsedSubObject(__BuildControl__control6())
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 614, 18386, False})
        Return head
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 646, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' No Text is set on the title. Its one child is the literal from __BuildControl__control5, so
    ''' the browser title is exactly System Settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim title As New Global.System.Web.UI.HtmlControls.HtmlTitle()
        Dim parser As Global.System.Web.UI.IParserAccessor = title
        parser.AddParsedSubObject(__BuildControl__control5())
        Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 652, 30, False})
        Return title
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("System Settings")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 659, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Both script paths start with a slash, so they resolve against the host root rather than the
    ''' application folder, even when the site runs in a virtual directory. The noconflict Ace build
    ''' is loaded. The client script tests typeof ace before using the editor, so the other handlers
    ''' still load if this file fails.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(
            vbCrLf &
            "    <script src=""/node_modules/jquery/dist/jquery.min.js"" type=""text/javascript""></script>" & vbCrLf &
            "    <script src=""/node_modules/ace-builds/src-min-noconflict/ace.js"" type=""text/javascript""></script>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 682, 197, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens the body element, followed by indentation for the next control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 19000, 14, True})
        Return literal
    End Function

    ''' <summary>
    ''' Whitespace literals like this one keep the source indentation between server controls.
    ''' Removing them changes only the spacing of the returned HTML.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 19046, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the Telerik script manager, which derives from the ASP.NET ScriptManager that AJAX
    ''' controls such as RadAjaxManager need on the page. Only its ID is set, so every other setting
    ''' keeps its default, and the RadScriptManager1 field gives page code access to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim manager As New Global.Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = manager
        manager.ID = "RadScriptManager1"
        Me.__PageInspector_SetTraceData(New Object() {manager, Nothing, 19052, 66, False})
        Return manager
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 19118, 6, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates RadAjaxManager1 with nothing but its ID. This builder attaches no AJAX settings or
    ''' client events to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim manager As New Global.Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ID = "RadAjaxManager1"
        Me.__PageInspector_SetTraceData(New Object() {manager, Nothing, 19124, 3050, False})
        Return manager
    End Function

    ''' <summary>
    ''' A blank line plus indentation between two server controls. It is whitespace only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22174, 8, True})
        Return literal
    End Function

    ''' <summary>
    ''' Wraps the page's client script in a RadScriptBlock stored in RadScriptBlock1. The block gets
    ''' a single child, the literal from __BuildControlRadScriptBlock1Script, so every client
    ''' function the page defines lives in that one string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim scriptBlock As New Global.Telerik.Web.UI.RadScriptBlock()
        RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        Dim parser As Global.System.Web.UI.IParserAccessor = scriptBlock
        ' In the added script, imageNavigate stores the gallery index as a string in
        ' BrandingImageIndex and then calls showPickedImage. That function compares the string
        ' with each img position under RadImageGallery1, so index 2 outlines the third img and
        ' clears the outline on all the others. TestEmailSettings creates the TestEmailStatus span
        ' just before TestButton on its first call. It shows the sending message for state "Start"
        ' and clears it for any other state. It returns true in every branch, so the button's own
        ' action goes ahead.
        parser.AddParsedSubObject(__BuildControlRadScriptBlock1Script())
        Me.__PageInspector_SetTraceData(New Object() {scriptBlock, Nothing, 22182, 8140, False})
        Return scriptBlock
    End Function

    ' The script inside RadScriptBlock1. The compiled numbering leaves it no __controlN of its own.
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1Script() As Global.System.Web.UI.LiteralControl
        ' HiddenUsageTrackingCode carries the script editor's text to and from the server. On
        ' window load the editor is filled from the field; setValue with -1 puts the cursor at the
        ' start instead of selecting the whole text. checkPageValid copies the editor text back
        ' into the field before validating, so edits reach the server only through a button whose
        ' client handler calls checkPageValid. Both steps do nothing when the field, the #editor
        ' element or the ace global is missing.
        Dim literal As New Global.System.Web.UI.LiteralControl(
            vbCrLf &
            "    <script type=""text/javascript"">" & vbCrLf &
            "        // The page's client functions, named by its controls. Client IDs equal control IDs on this page." & vbCrLf &
            vbCrLf &
            "        function setFieldValue(id, value) {" & vbCrLf &
            "            var field = document.getElementById(id);" & vbCrLf &
            "            if (field) field.value = value;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function checkedRadioValue(listId) {" & vbCrLf &
            "            var list = document.getElementById(listId);" & vbCrLf &
            "            if (!list) return null;" & vbCrLf &
            "            var inputs = list.getElementsByTagName(""input"");" & vbCrLf &
            "            for (var i = 0; i < inputs.length; i++) {" & vbCrLf &
            "                if (inputs[i].checked) return inputs[i].value;" & vbCrLf &
            "            }" & vbCrLf &
            "            return null;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function setElementShown(id, shown) {" & vbCrLf &
            "            var element = document.getElementById(id);" & vbCrLf &
            "            if (element) element.style.display = shown ? ""block"" : ""none"";" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function usageTrackingEditor() {" & vbCrLf &
            "            if (typeof ace === ""undefined"" || !document.getElementById(""editor"")) return null;" & vbCrLf &
            "            return ace.edit(""editor"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        // Save buttons: copy the script editor's text into its hidden field, then run the page validators." & vbCrLf &
            "        function checkPageValid() {" & vbCrLf &
            "            var code = document.getElementById(""HiddenUsageTrackingCode"");" & vbCrLf &
            "            var editor = usageTrackingEditor();" & vbCrLf &
            "            if (code && editor) code.value = editor.getValue();" & vbCrLf &
            vbCrLf &
            "            if (typeof Page_ClientValidate === ""function"") return Page_ClientValidate();" & vbCrLf &
            "            var form = window.theForm || document.getElementById(""form1"");" & vbCrLf &
            "            if (form && typeof form.Page_ClientValidate === ""function"") return form.Page_ClientValidate();" & vbCrLf &
            "            return true;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        // Show the saved script in the editor, the picked gallery image and the sections of the saved choices." & vbCrLf &
            "        window.addEventListener(""load"", function () {" & vbCrLf &
            "            var code = document.getElementById(""HiddenUsageTrackingCode"");" & vbCrLf &
            "            var editor = usageTrackingEditor();" & vbCrLf &
            "            if (code && editor) editor.setValue(code.value, -1);" & vbCrLf &
            "            showPickedImage();" & vbCrLf &
            "            showHideAccountSettings();" & vbCrLf &
            "            showHidePasswordsOptions();" & vbCrLf &
            "        });" & vbCrLf &
            vbCrLf &
            "        function TestEmailSettings(state) {" & vbCrLf &
            "            var button = document.getElementById(""TestButton"");" & vbCrLf &
            "            if (!button) return true;" & vbCrLf &
            "            var status = document.getElementById(""TestEmailStatus"");" & vbCrLf &
            "            if (!status) {" & vbCrLf &
            "                status = document.createElement(""span"");" & vbCrLf &
            "                status.id = ""TestEmailStatus"";" & vbCrLf &
            "                status.style.marginRight = ""10px"";" & vbCrLf &
            "                button.parentNode.insertBefore(status, button);" & vbCrLf &
            "            }" & vbCrLf &
            "            status.textContent = state === ""Start"" ? ""Sending test email..."" : """";" & vbCrLf &
            "            return true;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        // Branding images: 1 Title Logo, 2 Dialog Logo, 3 Mobile Client Logo, 4 Login Screen Background." & vbCrLf &
            "        // A file name of """" with Changed ""True"" means back to the default image." & vbCrLf &
            "        function restoreButton1Pressed(sender, args) {" & vbCrLf &
            "            setFieldValue(""HiddenTitleLogoFileName"", """");" & vbCrLf &
            "            setFieldValue(""TitleLogoChanged"", ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function restoreButton2Pressed(sender, args) {" & vbCrLf &
            "            setFieldValue(""HiddenDialogLogoFileName"", """");" & vbCrLf &
            "            setFieldValue(""DialogLogoChanged"", ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function restoreButton3Pressed(sender, args) {" & vbCrLf &
            "            setFieldValue(""HiddenMobileLogoFileName"", """");" & vbCrLf &
            "            setFieldValue(""MobileLogoChanged"", ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function clearBackgrounButtonPressed(sender, args) {" & vbCrLf &
            "            setFieldValue(""HiddenBackgroundFileName"", """");" & vbCrLf &
            "            setFieldValue(""BackgroundImageChanged"", ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function onFileSelected(sender, args) {" & vbCrLf &
            "            // Nothing to record yet: onFileUploaded1..4 take the file's name." & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function onUploadFailed(sender, args) {" & vbCrLf &
            "            alert(""The file could not be uploaded: only .png, .gif, .jpg and .jpeg images are allowed."");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function onFileUploaded1(sender, args) {" & vbCrLf &
            "            setFieldValue(""HiddenTitleLogoFileName"", args.get_fileName());" & vbCrLf &
            "            setFieldValue(""TitleLogoChanged"", ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function onFileUploaded2(sender, args) {" & vbCrLf &
            "            setFieldValue(""HiddenDialogLogoFileName"", args.get_fileName());" & vbCrLf &
            "            setFieldValue(""DialogLogoChanged"", ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function onFileUploaded3(sender, args) {" & vbCrLf &
            "            setFieldValue(""HiddenMobileLogoFileName"", args.get_fileName());" & vbCrLf &
            "            setFieldValue(""MobileLogoChanged"", ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function onFileUploaded4(sender, args) {" & vbCrLf &
            "            setFieldValue(""HiddenBackgroundFileName"", args.get_fileName());" & vbCrLf &
            "            setFieldValue(""BackgroundImageChanged"", ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function OnFileUploadRemoved1(sender, args) {" & vbCrLf &
            "            setFieldValue(""TitleLogoChanged"", """");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function OnFileUploadRemoved2(sender, args) {" & vbCrLf &
            "            setFieldValue(""DialogLogoChanged"", """");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function OnFileUploadRemoved3(sender, args) {" & vbCrLf &
            "            setFieldValue(""MobileLogoChanged"", """");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function OnFileUploadRemoved4(sender, args) {" & vbCrLf &
            "            setFieldValue(""BackgroundImageChanged"", """");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function imageNavigate(sender, args) {" & vbCrLf &
            "            setFieldValue(""BrandingImageIndex"", String(args.get_index()));" & vbCrLf &
            "            showPickedImage();" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        // Outlines the gallery image whose index BrandingImageIndex holds." & vbCrLf &
            "        function showPickedImage() {" & vbCrLf &
            "            var picked = document.getElementById(""BrandingImageIndex"");" & vbCrLf &
            "            var images = document.querySelectorAll(""#RadImageGallery1 img"");" & vbCrLf &
            "            for (var i = 0; i < images.length; i++) {" & vbCrLf &
            "                images[i].style.outline = picked && picked.value === String(i) ? ""3px solid #1e90ff"" : """";" & vbCrLf &
            "            }" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function mobileAccessClicked() {" & vbCrLf &
            "            // No element of the page hangs on this choice; the setting is saved as chosen." & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function showHideAccountSettings() {" & vbCrLf &
            "            setElementShown(""MailboxSettings"", checkedRadioValue(""UseMailboxtoSend"") === ""True"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function showHidePasswordsOptions() {" & vbCrLf &
            "            var choice = checkedRadioValue(""HidePasswordsRadioButton"");" & vbCrLf &
            "            if (choice === null) return;" & vbCrLf &
            "            setElementShown(""HP_SetTime"", choice === ""T"");" & vbCrLf &
            "            setElementShown(""HP_Complexity"", choice === ""C"");" & vbCrLf &
            "            setElementShown(""HP_Length"", choice === ""L"");" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        // No download file is named anywhere on the page, so these two only let the click go on." & vbCrLf &
            "        function DownloadSelfDestructInstructions() {" & vbCrLf &
            "            return true;" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        function DownloadSelfDestructInstaller() {" & vbCrLf &
            "            return true;" & vbCrLf &
            "        }" & vbCrLf &
            "    </script>" & vbCrLf &
            "    ")
        ' checkPageValid returns the result of the ASP.NET Page_ClientValidate when that function
        ' exists, then tries a form-level one, and otherwise returns true; it yields false only
        ' when validators report a failure. The branding handlers keep two hidden fields per
        ' image: a file name and a Changed flag. For the title logo, uploading logo.png sets
        ' HiddenTitleLogoFileName to logo.png and TitleLogoChanged to True. Restore sets them to
        ' empty and True. OnFileUploadRemoved1 clears only TitleLogoChanged and leaves the file
        ' name as it was.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22242, 6266, True})
        ' checkedRadioValue returns the value of the first checked input inside the list, or null
        ' when the list is missing or nothing is checked. showHideAccountSettings shows
        ' MailboxSettings only when UseMailboxtoSend has True checked, so a null result hides it.
        ' showHidePasswordsOptions instead returns on null and leaves the three HP_ sections as
        ' rendered. For T, C or L it shows the matching section and hides the other two, and any
        ' other value hides all three.
        Return literal
    End Function

    ''' <summary>
    ''' Opens the outer content div with a 20px margin. The literal leaves the div open, so the
    ''' controls that follow render inside it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div style=""margin: 20px;"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30322, 45, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens a fixed 1195px-wide div inside the margin div, which sets the width the following
    ''' controls are laid out in.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div style=""width: 1195px;"">" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30467, 52, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds Image2 with no ImageUrl, alt text or size. ApplyStyleSheetSkin runs first so a
    ''' stylesheet-theme skin can supply those values, and any property set after it takes
    ''' precedence over the skin's value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Image2 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image2"
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 30519, 40, False})
        Return image
    End Function

    ''' <summary>
    ''' Adds two line breaks and opens an inner div that stays open past this literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "            <br /><br />" & vbCrLf & "            <div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 30559, 59, True})
        Return literal
    End Function

    ''' <summary>
    ''' The first tab is marked Selected, which agrees with the strip's SelectedIndex of 0, so
    ''' Active Directory Options is the tab shown on first load. Each tab's PageViewID names the
    ''' RadPageView in RadMultiPage1 that the tab reveals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Active Directory Options"
        tab.PageViewID = "ActiveDirectoryOptionsPage"
        tab.Selected = True
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 30766, 121, False})
        Return tab
    End Function

    ''' <summary>
    ''' PageViewID must equal a page view's ID exactly. For example, the Password List Options tab
    ''' names PasswordListOptionsPage, which is the ID that __BuildControlPasswordListOptionsPage
    ''' assigns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Allowed IP Ranges"
        tab.PageViewID = "AllowedIPPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 30893, 85, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "API Keys"
        tab.PageViewID = "APIKeyPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 30984, 73, False})
        Return tab
    End Function

    ''' <summary>
    ''' Tab text and view ID need not match: the Auditing tab points at the page view named
    ''' RadPageView1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Auditing"
        tab.PageViewID = "RadPageView1"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31063, 75, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Authentication Options"
        tab.PageViewID = "AuthenticationPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31144, 95, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Branding"
        tab.PageViewID = "BrandingPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31245, 75, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Check For Updates"
        tab.PageViewID = "CheckUpdatesPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31326, 88, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Email Options"
        tab.PageViewID = "EmailOptionsPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31420, 84, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Folder Options"
        tab.PageViewID = "FolderOptionsPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31510, 86, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "High Availability Options"
        tab.PageViewID = "HighAvailabilityPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31602, 100, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Hosts Options"
        tab.PageViewID = "HostsPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31708, 77, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Miscellaneous"
        tab.PageViewID = "MiscellaneousPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31791, 85, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Mobile Access Options"
        tab.PageViewID = "MobileAccessPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31882, 92, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password List Options"
        tab.PageViewID = "PasswordListOptionsPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 31980, 99, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Options"
        tab.PageViewID = "PasswordOptionsPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 32085, 90, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Reset Options"
        tab.PageViewID = "PasswordResetPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 32181, 94, False})
        Return tab
    End Function

    ''' <summary>
    ''' The Proxy &amp; Syslog Servers tab opens ProxyServerPage, which
    ''' __BuildControlProxyServerPage fills with both the syslog settings and the proxy settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Proxy & Syslog Servers"
        tab.PageViewID = "ProxyServerPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 32281, 92, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Self Destruct Messages"
        tab.PageViewID = "SelfDestructPageView"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 32379, 97, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Usage Tracking"
        tab.PageViewID = "UsageTrackingPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 32482, 86, False})
        Return tab
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "User Acceptance Policy"
        tab.PageViewID = "UAPPage"
        Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 32574, 84, False})
        Return tab
    End Function

    ''' <summary>
    ''' Fills the strip's tab collection. Add order is display order and sets each tab's index, so
    ''' the twenty tabs run alphabetically from Active Directory Options to User Acceptance Policy.
    ''' SelectedIndex 0 refers to whichever tab is added first. Inserting a new tab before control51
    ''' would make SelectedIndex pick the new tab while Active Directory Options still carries
    ''' Selected True, and the two settings would then disagree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        __ctrl.Add(__BuildControl__control51())
        __ctrl.Add(__BuildControl__control52())
        __ctrl.Add(__BuildControl__control53())
        __ctrl.Add(__BuildControl__control54())
        __ctrl.Add(__BuildControl__control55())
        __ctrl.Add(__BuildControl__control56())
        __ctrl.Add(__BuildControl__control57())
        __ctrl.Add(__BuildControl__control58())
        __ctrl.Add(__BuildControl__control59())
        __ctrl.Add(__BuildControl__control60())
        __ctrl.Add(__BuildControl__control61())
        __ctrl.Add(__BuildControl__control62())
        __ctrl.Add(__BuildControl__control63())
        __ctrl.Add(__BuildControl__control64())
        __ctrl.Add(__BuildControl__control65())
        __ctrl.Add(__BuildControl__control66())
        __ctrl.Add(__BuildControl__control67())
        __ctrl.Add(__BuildControl__control68())
        __ctrl.Add(__BuildControl__control69())
        __ctrl.Add(__BuildControl__control70())
    End Sub

    ''' <summary>
    ''' Builds RadTabStrip1. ApplyStyleSheetSkin runs before the properties, so the Metro skin and
    ''' the other values set here override any theme skin. CausesValidation is False, so clicking a
    ''' tab does not run the page validators, and an invalid field on one tab does not block
    ''' switching to another.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        ' MultiPageID ties the strip to RadMultiPage1. Selecting a tab shows the page view named
        ' by that tab's PageViewID inside that multipage.
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.SelectedIndex = 0
        tabStrip.Skin = "Metro"
        tabStrip.CausesValidation = False
        ' Tabs are added after the strip's own properties are set. control50 returns nothing and
        ' fills the Tabs collection in place.
        __BuildControl__control50(tabStrip.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {tabStrip, Nothing, 30618, 2412, False})
        Return tabStrip
    End Function

    ''' <summary>
    ''' Whitespace after the tab strip.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 33030, 16, True})
        Return literal
    End Function
End Class
End Namespace
