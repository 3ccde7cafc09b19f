' Builds the controls and HTML fragments for the end of the web SAML fields, the Mobile Client
' SAML2 fieldset and the first rows of the RADIUS fieldset. Each function creates one text box,
' combo box, combo item or literal and returns it to the container that adds it. The literals open
' and close fieldsets, divs and table cells around the controls, so the order in which the pieces
' are added decides whether the HTML nests correctly. Each input control is stored in the page
' field of the same name and given an ID. The base admin_systemsettings_default page uses that ID
' as the settings-file key when Page_Load restores values and SaveSettings writes them.
' MobileSAMLCertType gets its two items from control417, which fills the combo's Items collection
' before the combo is returned.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlHASAMLAudienceRestriction control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHASAMLAudienceRestriction() As Global.System.Web.UI.WebControls.TextBox
        ' The field is assigned right after construction, so the HASAMLAudienceRestriction field
        ' and the control returned to the tree are one object. Code that reads the field sees the
        ' configured box.
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.HASAMLAudienceRestriction = ctrl
        ' ApplyStyleSheetSkin applies the page's stylesheet-theme skin to the new box. Properties
        ' set after it win over the skin, so moving this call below the assignments would let a
        ' skin replace the Width or MaxLength chosen here.
        ctrl.ApplyStyleSheetSkin(Me)
        ' "HASAMLAudienceRestriction" is this setting's key in SystemSettings.xml. On the first
        ' GET, Page_Load copies the stored text into the box. SaveSettings writes a setting
        ' element with id="HASAMLAudienceRestriction" holding the box's text.
        ctrl.ID = "HASAMLAudienceRestriction"
        ' MaxLength 100 renders as the input's maxlength and limits typing in the browser. A
        ' longer value restored from the settings file is still assigned in full by ApplySetting,
        ' because TextBox.Text takes any string.
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The empty text is only a starting value. On the first request a stored value replaces it
        ' in Page_Load. On a postback the posted text replaces it before Page_Load runs, which is
        ' why Page_Load restores only when IsPostBack is False.
        ctrl.Text = ""
        ' Every builder ends with this call, passing the control and its place in the markup. The
        ' page's __PageInspector_SetTraceData body is empty, so the call changes neither rendering
        ' nor the stored settings.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101972, 111, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control414 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control414() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' LiteralControl writes its Text without encoding, so the br and strong tags render as
        ' markup. The fragment ends with indentation and no closing tag, so the next box sits
        ' directly under the label.
        ctrl.Text = vbCrLf & vbCrLf & _
            "                            <br /><br />" & vbCrLf & vbCrLf & _
            "                            <strong>Logout URL:</strong> (You will be redirected to this URL when you log out of Passwordstate)" & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102083, 241, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlHASAMLLogoutURL control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHASAMLLogoutURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.HASAMLLogoutURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HASAMLLogoutURL"
        ' Both logout URL boxes take up to 1000 characters, against 100 for the audience boxes.
        ' The limit is the input's maxlength attribute, which the browser applies as the user
        ' types.
        ctrl.MaxLength = 1000
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102324, 102, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control415 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control415() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' This fragment closes the div and fieldset that hold the web SAML boxes above. It then
        ' opens the 1130-pixel Mobile Client fieldset with its legend and padded div, which stay
        ' open until control424 closes them.
        ctrl.Text = vbCrLf & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                        </div>" & vbCrLf & _
            "                    </fieldset>" & vbCrLf & _
            "                        " & vbCrLf & _
            "                    <br />" & vbCrLf & _
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & _
            "                    <legend class=""title"">Mobile Client SAML2 Authentication Settings</legend>" & vbCrLf & _
            "                        <div style=""padding: 10px;"">" & vbCrLf & _
            "                            Please specify settings for your SAML2 Provider below for the Mobile Client.<br /><br />" & vbCrLf & _
            "                                                        " & vbCrLf & _
            "                            <strong>X.509 Certificate:</strong>" & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                                "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 102426, 687, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlMobileSAMLCertificate control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileSAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.MobileSAMLCertificate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' MobileSAMLCertificate is a TextBox, so SettingControls includes it and SettingValue
        ' saves its Text. Because it is a multi-line box, it renders as a textarea rather than an
        ' input.
        ctrl.ID = "MobileSAMLCertificate"
        ' A textarea keeps every character between its tags. The base page's CreateHtmlTextWriter
        ' renders with an empty indent string, so no tabs are inserted, and the certificate posts
        ' back exactly as it was shown and saved.
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ' Seven rows fix the visible height. Longer text scrolls inside the box because of the
        ' style attribute set below.
        ctrl.Rows = 7
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        ' IAttributeAccessor.SetAttribute puts the style straight into the control's attributes,
        ' so overflow-y: auto renders as written. A vertical scroll bar appears only when the
        ' certificate runs past the seven rows.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103113, 147, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control416 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control416() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = vbCrLf & vbCrLf & _
            "                            <br /><br />" & vbCrLf & _
            "                            " & vbCrLf & _
            "                            <strong>Certificate Type</strong><br />" & vbCrLf & _
            "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103260, 173, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control418 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control418() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' Combo items also get the theme skin. They have no ID and are not one of the types
        ' SettingControls yields, so only the combo's SelectedValue reaches the settings file.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "SHA1"
        ' Text and Value are the same string, and the Value is what gets stored. For example,
        ' picking SHA256 makes SettingValue return "SHA256", and SaveSettings writes it under id
        ' MobileSAMLCertType. On the next first load, ApplySetting sets SelectedValue to "SHA256".
        ' Renaming a Value leaves any stored choice matching no item.
        ctrl.Value = "SHA1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103591, 52, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control419 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control419() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "SHA256"
        ctrl.Value = "SHA256"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103677, 56, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control417 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control417(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' One variable is reused for both items, since each is added to the collection before the
        ' next is built.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ' The items are added SHA1 first, then SHA256, and that is their order in the drop-down.
        ' This method fills the collection it is given instead of returning a control, because the
        ' items belong in the combo's Items collection.
        ctrl = Me.__BuildControl__control418
        ' __ctrl is the combo's own Items collection, passed in by
        ' __BuildControlMobileSAMLCertType, so each Add puts the item straight into the combo.
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control419
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlMobileSAMLCertType control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileSAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' MobileSAMLCertType is a RadComboBox, one of the types SettingControls yields. Its
        ' selected value is therefore saved and restored under its ID like the text boxes.
        Me.MobileSAMLCertType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileSAMLCertType"
        ' Skin "Metro" is the RadComboBox's own visual skin property, separate from the page-theme
        ' skin applied just above. Setting it afterwards means the theme cannot replace it.
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(145.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The items are added before the combo is returned to the tree. By the time Page_Load
        ' calls ApplySetting on a first request, both values exist for SelectedValue to match.
        Me.__BuildControl__control417(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103433, 390, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control420 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control420() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = vbCrLf & _
            "                            <br /><br />" & vbCrLf & vbCrLf & _
            "                            <strong>IDP Target URL:</strong>" & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103823, 172, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlMobileSAMLIDPTargetURL control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileSAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' The mobile target URL has its own field and ID, separate from the web SAML boxes. The
        ' two SAML configurations are stored as separate settings-file entries.
        Me.MobileSAMLIDPTargetURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileSAMLIDPTargetURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103995, 109, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control421 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control421() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = vbCrLf & vbCrLf & _
            "                            <br /><br />" & vbCrLf & vbCrLf & _
            "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104104, 174, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlMobileSAMLIDPIssuerURL control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileSAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.MobileSAMLIDPIssuerURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileSAMLIDPIssuerURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104278, 109, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control422 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control422() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' The parenthetical note is plain page text. The box that follows accepts up to 100
        ' characters and is saved as typed, whatever provider is in use.
        ctrl.Text = vbCrLf & vbCrLf & _
            "                            <br /><br />" & vbCrLf & vbCrLf & _
            "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104387, 214, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlMobileSAMLAudienceRestriction control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileSAMLAudienceRestriction() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.MobileSAMLAudienceRestriction = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' This box has the same 100-character limit and 750-pixel width as
        ' HASAMLAudienceRestriction. The two differ only in ID, and so only in their settings-file
        ' entry.
        ctrl.ID = "MobileSAMLAudienceRestriction"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104601, 115, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control423 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control423() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' This label text is identical to control414's. Only the box that follows,
        ' MobileSAMLLogoutURL, decides which setting the user is editing.
        ctrl.Text = vbCrLf & vbCrLf & _
            "                            <br /><br />" & vbCrLf & vbCrLf & _
            "                            <strong>Logout URL:</strong> (You will be redirected to this URL when you log out of Passwordstate)" & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                            "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104716, 241, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlMobileSAMLLogoutURL control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileSAMLLogoutURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.MobileSAMLLogoutURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileSAMLLogoutURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104957, 106, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control424 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control424() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' This fragment closes the Mobile Client div and fieldset and opens the RADIUS fieldset.
        ' It then starts a table whose rows have a 230-pixel label cell, a 10-pixel spacer and a
        ' value cell. It ends inside the open value cell, so RADIUSServerIP renders in that cell.
        ctrl.Text = vbCrLf & vbCrLf & _
            "                            <br />" & vbCrLf & _
            "                        </div>" & vbCrLf & _
            "                    </fieldset>" & vbCrLf & _
            "                        " & vbCrLf & _
            "                    <br />" & vbCrLf & vbCrLf & _
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & _
            "                    <legend class=""title"">RADIUS Authentication Settings</legend>" & vbCrLf & _
            "                        <div style=""padding: 10px;"">" & vbCrLf & _
            "                            Please specify settings for your RADIUS server below.<br /><br />" & vbCrLf & vbCrLf & _
            "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf & _
            "                                <tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Server IP Address of RADIUS Server:</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105063, 880, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSServerIP control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSServerIP() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RADIUSServerIP = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' The server address is stored as typed text. Nothing in this builder checks its form;
        ' only the 100-character maxlength limits it.
        ctrl.ID = "RADIUSServerIP"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105943, 100, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control425 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control425() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' Each later RADIUS fragment starts with </td> to close the value cell that holds the
        ' previous box, then opens the next row up to its own value cell. Literals and boxes must
        ' alternate: removing a literal but keeping its box leaves a cell unclosed or a row never
        ' opened.
        ctrl.Text = "</td>" & vbCrLf & _
            "                                </tr>" & vbCrLf & _
            "                                <tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Server Port Number:</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106043, 374, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSServerPort control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSServerPort() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RADIUSServerPort = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSServerPort"
        ' The port is a text box like the others, so its value is saved as a string. Nothing here
        ' parses it as a number.
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106417, 102, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control426 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control426() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = "</td>" & vbCrLf & _
            "                                </tr><tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>RADIUS Secret:</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106519, 335, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSSecret control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSSecret() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        ' RADIUSSecret leaves TextMode at its single-line default, so SecretText's rule for
        ' password boxes does not apply to it. The stored value is written back into the box on
        ' first load, and SaveSettings stores whatever text is posted.
        Me.RADIUSSecret = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSSecret"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106854, 98, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control427 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control427() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = "</td>" & vbCrLf & _
            "                                </tr><tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Number of Retries:</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106952, 339, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSRetries control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSRetries() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RADIUSRetries = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Retries, both timeouts and TTL share the 400-pixel width and the 100-character limit.
        ' Each is saved as its typed string under its own ID.
        ctrl.ID = "RADIUSRetries"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107291, 99, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control428 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control428() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = "</td>" & vbCrLf & _
            "                                </tr><tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Send Timeout:</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107390, 334, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSSendTimeout control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSSendTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RADIUSSendTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSSendTimeout"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107724, 103, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control429 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control429() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' " in seconds" follows the Send Timeout box inside its cell, before </td>. The unit
        ' exists only in this label, and the stored setting is the bare typed text.
        ctrl.Text = " in seconds</td>" & vbCrLf & _
            "                                </tr><tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Receive Timeout:</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107827, 348, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSReceiveTimeout control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSReceiveTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RADIUSReceiveTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSReceiveTimeout"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108175, 106, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control430 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control430() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' The " in seconds" opening this fragment belongs to the Receive Timeout row it closes.
        ' The TTL row this fragment opens shows no unit.
        ctrl.Text = " in seconds</td>" & vbCrLf & _
            "                                </tr><tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Time to Live (TTL):</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108281, 351, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSTTL control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSTTL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RADIUSTTL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSTTL"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108632, 95, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control431 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control431() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ctrl.Text = "</td>" & vbCrLf & _
            "                                </tr><tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Logo Description:</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108727, 338, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSLogoDescription control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSLogoDescription() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RADIUSLogoDescription = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSLogoDescription"
        ' MaxLength 50 is the tightest limit among these boxes. ApplySetting still restores a
        ' longer stored description in full, since the limit applies only to typing.
        ctrl.MaxLength = 50
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109065, 106, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control432 control.
    '''</summary>
    '''<returns>A control object.</returns>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control432() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl
        ' This last fragment opens the Login Screen Description row and ends inside its value
        ' cell. The cell, row, table, div and fieldset stay open until whatever is added after
        ' this literal closes them.
        ctrl.Text = "</td>" & vbCrLf & _
            "                                </tr><tr>" & vbCrLf & _
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Login Screen Description:</strong></td>" & vbCrLf & _
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & _
            "                                    <td style=""vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109171, 346, True})
        Return ctrl
    End Function

End Class
End Namespace
