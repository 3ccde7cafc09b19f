' Builds the controls for the first part of the self-destruct message settings tab on the system
' settings admin page. Static HTML literals alternate with link buttons, radio lists, labels and
' text boxes. Each builder creates one control and stores it in the page's matching field where
' there is one. It then applies the page's stylesheet skin before its own settings, passes the
' control to the page's trace hook and returns it. The literals open tags that a later literal
' closes, so the markup only balances when the pieces are placed in the order shown. Link captions
' are either separate literals attached through IParserAccessor or set directly through Text.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ' Self Destruct Messages tab, first part: from the start of the page view
    ' up to the Generate New Key link.

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1196() As LiteralControl
        ' The fragment opens the padded div and the installation fieldset, and control1200 closes
        ' that fieldset. Doubled quotes in the VB string become single double-quote characters in
        ' the HTML, both in attribute values and in the quoted words. It ends in whitespace so the
        ' following link stays on the note's line.
        Dim literal As New LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        Please specify settings below as appropriate for the Self Destruct Message Site." & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Self Destruct Site Installation Instructions</legend>" & vbCrLf &
            " " & vbCrLf &
            "                            By default, you do not need to install the Self Destruct Message site, as it is accessible as part of an ""embedded"" URL within your main Passwordstate web site i.e. with /selfdestruct appended to the end of your URL." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            If you would however like to install this site separately, in your DMZ as an example, you can use the buttons below for this - all data from the Passwordstate web site is pushed to the Self Destruct site, and the Self Destruct site does not need access back to Passwordstate." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                             <img src=""/images/red-info-16.png"" />Note: If you are also using the High Availbility module of Passwordstate, then it is important you install the Self Destruct Message site separately, otherwise users may be presented with a screen which says the ""message could not be found.""" & vbCrLf &
            "                             <br /><br />" & vbCrLf &
            "                             ")
        ' Every builder here ends the same way: it hands the finished control, a Nothing, two
        ' fixed numbers and a flag to the page's trace hook, then returns that same instance.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 252150, 1407, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for the install-guide link. It is a separate literal because
    ''' SelfDestructManualButton takes its content through AddParsedSubObject rather than through
    ''' Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1197() As LiteralControl
        Dim literal As New LiteralControl("Self Destruct Install Guide")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 253715, 27, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the link that fetches the install instructions. DebuggerNonUserCode, here and on
    ''' every other builder, makes the debugger step over these methods when only user code is
    ''' shown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructManualButton() As LinkButton
        Dim button As New LinkButton()
        ' The page field is assigned before any property is set, so code using the field sees this
        ' same instance with all the settings below applied.
        SelfDestructManualButton = button
        ' The stylesheet-theme skin is applied first, so the ID, CssClass and other values set
        ' after it take precedence over values from the skin.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SelfDestructManualButton"
        button.CssClass = "stLink2"
        ' The postback skips the page's validators, so unfinished inputs elsewhere on the tab
        ' cannot block the download.
        button.CausesValidation = False
        ' The browser runs this script on click, ahead of the link's own postback. The page's
        ' script must define a function with exactly this name.
        button.OnClientClick = "DownloadSelfDestructInstructions();"
        Dim parser As IParserAccessor = button
        ' LinkButton takes a parsed LiteralControl as its caption, so this call sets the visible
        ' text to "Self Destruct Install Guide".
        parser.AddParsedSubObject(__BuildControl__control1197())
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 253557, 202, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1198() As LiteralControl
        ' A single space keeps the two download links from rendering run together.
        Dim literal As New LiteralControl(" ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 253759, 1, True})
        Return literal
    End Function

    ''' <summary>
    ''' Caption for DownloadSelfDestructButton, attached the same way as the install-guide caption.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1199() As LiteralControl
        Dim literal As New LiteralControl("Download Self Destruct Installer")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 253916, 32, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDownloadSelfDestructButton() As LinkButton
        Dim button As New LinkButton()
        DownloadSelfDestructButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DownloadSelfDestructButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        ' As with the manual button, no validation runs and the browser first calls
        ' DownloadSelfDestructInstaller(). The two links differ only in ID, caption and client
        ' script.
        button.OnClientClick = "DownloadSelfDestructInstaller();"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control1199())
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 253760, 205, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1200() As LiteralControl
        ' The leading space and line break end the links' line. The fragment then closes the
        ' installation fieldset opened in control1196 and opens the settings fieldset. It ends
        ' with the heading for the first radio list.
        Dim literal As New LiteralControl(" " & vbCrLf &
            "                             <br /><br />                       " & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />                                              " & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">                      " & vbCrLf &
            "                        <legend class=""title"">Self Destruct Settings</legend>" & vbCrLf &
            "                            Please specify the URL for your Self Destruct Message site, and the encryption key to be used so messages can be read.                    " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            vbCrLf &
            "                            <strong>Enforce the use of Passphrase protection for every Self Destruct Message sent:</strong><br />" & vbCrLf &
            "                             ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 253965, 719, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the list that answers the passphrase-enforcement heading at the end of control1200.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructForcePassphrase() As RadioButtonList
        Dim list As New RadioButtonList()
        SelfDestructForcePassphrase = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SelfDestructForcePassphrase"
        ' Horizontal repeat places the choices side by side on one row instead of one per line.
        list.RepeatDirection = RepeatDirection.Horizontal
        ' The items come from control708, which receives the Items collection directly.
        ' SelfDestructSeePhassphrase and AllowSelfDestructViaAPI use the same call, so a change
        ' there changes the choices of all three lists.
        __BuildControl__control708(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 254684, 307, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1204() As LiteralControl
        ' Heading placed between the first and second radio lists, for the passphrase-visibility
        ' choice.
        Dim literal As New LiteralControl(vbCrLf &
            "                    " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                            <strong>Allow users to see the value of Passphrases when composing Self Destruct Messages:</strong><br />" & vbCrLf &
            "                             ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 254991, 216, True})
        Return literal
    End Function

    ''' <summary>
    ''' The ID and field both keep the spelling Phassphrase, so anything that finds this control by
    ''' ID must use that exact string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructSeePhassphrase() As RadioButtonList
        Dim list As New RadioButtonList()
        SelfDestructSeePhassphrase = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SelfDestructSeePhassphrase"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control708(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 255207, 306, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1208() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            vbCrLf &
            "                             <br />" & vbCrLf &
            "                            <strong>Allow users to send Self Destruct Messages via the API:</strong><br />" & vbCrLf &
            "                             ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 255513, 178, True})
        Return literal
    End Function

    ''' <summary>
    ''' Third radio list, for sending messages through the API. It is built like the other two apart
    ''' from its ID and field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowSelfDestructViaAPI() As RadioButtonList
        Dim list As New RadioButtonList()
        AllowSelfDestructViaAPI = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AllowSelfDestructViaAPI"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control708(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 255691, 303, False})
        Return list
    End Function

    ''' <summary>
    ''' Heading for the permissions link. Unlike the download links, that link gets its caption from
    ''' Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1212() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            vbCrLf &
            "                        <strong>Specify which users are allowed to use the 'Send Self Destruct Message' Actions menu item for Password records:</strong>" & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 255994, 266, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the permissions link. It has no OnClientClick, so a click goes straight to a
    ''' postback, again without validation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSendSelfDestructMessagesButton() As LinkButton
        Dim button As New LinkButton()
        SendSelfDestructMessagesButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SendSelfDestructMessagesButton"
        button.CssClass = "stLink2"
        ' Setting Text directly gives the same caption that a parsed literal would supply for the
        ' other links.
        button.Text = "Send Self Destruct Message Permissions"
        button.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 256260, 159, False})
        Return button
    End Function

    ''' <summary>
    ''' Draws a divider and opens a table whose first row is completed in turn by Label6,
    ''' control1214, the passphrase box and control1215.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1213() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            vbCrLf &
            "                        <br /><br />" & vbCrLf &
            vbCrLf &
            "                            <div class=""line"" style=""width: 100%;""></div>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                              <table>" & vbCrLf &
            "                                  <tr>" & vbCrLf &
            "                                    <td style=""height: 25px; width: 140px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 256419, 331, True})
        Return literal
    End Function

    ''' <summary>
    ''' Label for the default passphrase row. It renders as a span in the 140-pixel-wide label cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim label As New Label()
        Label6 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label6"
        label.Text = "Default Passphrase: "
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 256750, 68, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1214() As LiteralControl
        ' Closes the label cell and opens the input cell. The same fragment recurs as control1216
        ' in the URL row, so both rows share this layout.
        Dim literal As New LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 25px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 256818, 128, True})
        Return literal
    End Function

    ''' <summary>
    ''' No TextMode is set, so the box renders as a single-line text input that shows its value as
    ''' typed. Its width is fixed at 460 pixels like the other two boxes in the table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructDefaultPassphrase() As TextBox
        Dim textBox As New TextBox()
        SelfDestructDefaultPassphrase = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SelfDestructDefaultPassphrase"
        textBox.Width = New Unit(460.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 256946, 79, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1215() As LiteralControl
        ' Closes the passphrase row after its help text and opens the URL row's label cell, which
        ' is 120 pixels wide against 140 in the first row.
        Dim literal As New LiteralControl("<br />" & vbCrLf &
            "                                        If Passphrase protection is mandatory, and no Passphrase is associated with the contact you are sending a message to, then this Passphrase will be used to protect the message.<br /><br />" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                              <tr>" & vbCrLf &
            "                                    <td style=""height: 25px; width: 120px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 257025, 452, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Label
        Dim label As New Label()
        Label7 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label7"
        label.Text = "Separate Site URL: "
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 257477, 67, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1216() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 25px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 257544, 128, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the box for the separate site's URL.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructURL() As TextBox
        Dim textBox As New TextBox()
        SelfDestructURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SelfDestructURL"
        textBox.Width = New Unit(460.0, UnitType.Pixel)
        ' MaxLength renders as the input's maxlength attribute, so the browser stops input at 100
        ' characters. The TextBox itself does not cut a longer posted value.
        textBox.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 257672, 81, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1217() As LiteralControl
        ' Closes the URL row and opens the encryption-key row, whose cells are 35 pixels tall
        ' instead of 25.
        Dim literal As New LiteralControl("<br />" & vbCrLf &
            "                                        You only need to specify a URL here if you have installed the Self Destruct Message web site separate from your main Passwordstate install.<br /><br />" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""height: 35px; width: 120px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 257753, 418, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Label
        Dim label As New Label()
        Label8 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label8"
        label.Text = "Encryption Key: "
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 258171, 64, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1218() As LiteralControl
        ' The asterisk is plain markup placed after Label8 in the same cell. The fragment then
        ' closes that cell and opens the input cell.
        Dim literal As New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 35px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258235, 164, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the key box. It has no MaxLength and no TextMode, so it takes input of any length as
    ''' plain visible text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructEncryptionKey() As TextBox
        Dim textBox As New TextBox()
        SelfDestructEncryptionKey = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SelfDestructEncryptionKey"
        textBox.Width = New Unit(460.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 258399, 75, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1219() As LiteralControl
        ' A single space that keeps the key box apart from the generate-key caption that comes
        ' next.
        Dim literal As New LiteralControl(" ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258474, 1, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1220() As LiteralControl
        ' Caption only, built like control1197 and control1199 as content for a link.
        Dim literal As New LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258588, 16, True})
        Return literal
    End Function

End Class
End Namespace
