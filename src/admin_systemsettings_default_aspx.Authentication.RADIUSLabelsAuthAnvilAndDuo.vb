' Builds the server controls and static HTML for four parts of the system settings page: RADIUS
' login labels and options, AuthAnvil, Duo Security and SafeNet two-factor settings. Each input
' builder creates one control, stores it in the matching page field, applies the page skin, then
' sets its ID and fixed properties. LiteralControl builders hold the HTML between inputs, and each
' string closes cells, rows, tables and fieldsets opened by the one before it. The markup
' therefore nests correctly only if the controls are added to the page in the order these builders
' appear. Yes/No radio lists get their items from small helper Subs that add a "True" item and
' then a "False" item.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the single-line box for the RADIUS login description. Storing it in
    ''' Me.RADIUSLoginDescription lets page code read the posted text through that field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRADIUSLoginDescription() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.RADIUSLoginDescription = __ctrl
        ' The page's stylesheet skin is applied before the explicit properties below, so ID,
        ' MaxLength, Width and Text set here override any skin value for the same property.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSLoginDescription"
        ' MaxLength renders as the input's maxlength attribute, which limits typing in the browser
        ' to 100 characters; the posted value itself is not cut to that length by the TextBox.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(400, UnitType.Pixel)
        __ctrl.Text = ""
        ' Passes the finished control and fixed values to __PageInspector_SetTraceData; the
        ' control returned below is unaffected by it.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109517, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the description cell and row, then opens a new row with a 230px label cell, a 10px
    ''' spacer cell and an open value cell. The next control fills that open cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control433() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Username Label on Login Screens:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109625, 353, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the box for the username label text, with the same 400px width as the description
    ''' box but a 50-character typing limit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRADIUSUsernameLabel() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.RADIUSUsernameLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSUsernameLabel"
        __ctrl.MaxLength = 50
        __ctrl.Width = New Unit(400, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109978, 104, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the username cell and row and opens the password-label row in the same three-cell
    ''' layout, leaving the value cell open for the next control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control434() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Password Label on Login Screens:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110082, 353, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the box for the password label text, with a 50-character typing limit and the same
    ''' 400px width as the other RADIUS boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRADIUSPasswordLabel() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.RADIUSPasswordLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSPasswordLabel"
        __ctrl.MaxLength = 50
        __ctrl.Width = New Unit(400, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110435, 104, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the last RADIUS label row and the table, then writes the heading for the read-only
    ''' username option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control435() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>   " & vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the RADIUS Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110539, 329, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Yes item for the RADIUS read-only username list. Its Value is the string "True", so
    ''' SelectedValue yields "True" or "False", and page code must parse it to get a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control437() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control438() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes and then No to the given item collection, so Yes is index 0 and No is index 1.
    ''' Neither item is preselected, so the list renders with no choice until page code or a
    ''' postback sets one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control436(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control437()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control438()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Creates the RADIUS read-only username choice as a two-option radio list stored in
    ''' Me.RADIUSUsernameReadOnly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRADIUSUsernameReadOnly() As RadioButtonList
        Dim __ctrl As RadioButtonList
        __ctrl = New RadioButtonList()
        Me.RADIUSUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSUsernameReadOnly"
        ' Horizontal repeat renders Yes and No side by side on one line rather than stacked.
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Items are added after the ID and layout are set, into the list's own Items collection.
        Me.__BuildControl__control436(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110868, 307, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the heading for the direct RADIUS option. The heading text says the option does not
    ''' apply to forms-based authentication.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control439() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("     " & vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Use direct RADIUS authentication without any Active Directory pre-authentication (this setting is not applicable to forms-based authentication):</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111175, 332, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Yes item for the direct RADIUS list, with the string value "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control441() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control442() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No for the direct RADIUS list; neither is preselected, matching the read-only
    ''' username list above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control440(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control441()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control442()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Creates the direct RADIUS authentication choice and stores it in Me.RADIUSDirect; it follows
    ''' the same build order as the other radio lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRADIUSDirect() As RadioButtonList
        Dim __ctrl As RadioButtonList
        __ctrl = New RadioButtonList()
        Me.RADIUSDirect = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSDirect"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control440(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111507, 297, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the RADIUS div and fieldset, opens the AuthAnvil fieldset with its title, writes the
    ''' URL help text, and opens a two-column table with the URL label cell and an open input cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control443() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & "                                                                " & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">AuthAnvil Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Specify your AuthAnvil Web Services URL and SiteID here:</strong> (the AuthAnvil URL is generally in the format of https://yourFullyQualifiedDomain.com/AuthAnvil/sas.asmx)" & vbCrLf & "                            <br /><br />" & vbCrLf & "                                <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>AuthAnvil URL</strong>:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111804, 941, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the AuthAnvil web services URL box: 300px wide, narrower than the 400px RADIUS
    ''' boxes, with a 100-character typing limit. No format check is attached here, so any text up
    ''' to that limit can be posted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAuthAnvilURL() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.AuthAnvilURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilURL"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112745, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the URL cell and row and opens the SiteID row with its 110px label cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control444() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>AuthAnvil SiteID</strong>:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112843, 233, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the AuthAnvil SiteID box with the same width and typing limit as the URL box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAuthAnvilSiteID() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.AuthAnvilSiteID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilSiteID"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113076, 101, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the SiteID row and the table, then writes the heading for the username auto-populate
    ''' option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control445() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Auto-populate the AuthAnvil Username field for the user:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113177, 331, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This Yes item is preselected, so a first render with no stored setting shows auto-populate
    ''' as Yes. On postback the posted choice replaces this default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control447() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control448() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the preselected Yes and then No to the auto-populate list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control446(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control447()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control448()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Creates the AuthAnvil auto-populate choice and stores it in Me.AuthAnvilUsernameAutoPop.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAuthAnvilUsernameAutoPop() As RadioButtonList
        Dim __ctrl As RadioButtonList
        __ctrl = New RadioButtonList()
        Me.AuthAnvilUsernameAutoPop = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilUsernameAutoPop"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control446(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113508, 325, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the heading for the AuthAnvil read-only username option below the auto-populate list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control449() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the AuthAnvil Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113833, 219, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control451() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Unlike the auto-populate list, the default here is No: this item, not Yes, carries Selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control452() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then the preselected No to the AuthAnvil read-only list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control450(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control451()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control452()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Creates the AuthAnvil read-only username choice and stores it in
    ''' Me.AuthAnvilUsernameReadOnly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAuthAnvilUsernameReadOnly() As RadioButtonList
        Dim __ctrl As RadioButtonList
        __ctrl = New RadioButtonList()
        Me.AuthAnvilUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilUsernameReadOnly"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control450(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114052, 326, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the AuthAnvil div and fieldset, opens the Duo Security fieldset with its title and
    ''' instruction, and starts a table whose first row holds the Integration Key label and an open
    ''' input cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control453() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "                            " & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Duo Security Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Enter your Duo Security Authentication API settings below." & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>Integration Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114378, 733, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Duo integration key box, 300px wide with a 100-character typing limit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDuoIntegrationKey() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.DuoIntegrationKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoIntegrationKey"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115111, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the integration key row and opens the Secret Key row, leaving its value cell open for
    ''' the key box and toggle button that follow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control454() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>Secret Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115214, 233, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Duo secret key box. It is the only box here with extra input handling, set in
    ''' the lines below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDuoSecretKey() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.DuoSecretKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoSecretKey"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300, UnitType.Pixel)
        ' Password mode renders an input of type password, so characters are masked. ASP.NET does
        ' not write a password box's Text back into the rendered HTML, so after a postback the
        ' field shows empty unless the page handles that.
        __ctrl.TextMode = TextBoxMode.Password
        __ctrl.Text = ""
        ' Autocomplete is switched off both through the AutoCompleteType property and by writing
        ' the autocomplete attribute directly, so the rendered input carries autocomplete="off"
        ' either way.
        __ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115447, 165, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Only whitespace, placed between the secret key box and the image button in the same table
    ''' cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control455() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115612, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the image button that sits next to the secret key box and stores it in
    ''' Me.ToggleDuoSecretKeyButton. The image path starts with "~", so it resolves from the
    ''' application root.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToggleDuoSecretKeyButton() As ImageButton
        Dim __ctrl As ImageButton
        __ctrl = New ImageButton()
        Me.ToggleDuoSecretKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ToggleDuoSecretKeyButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ImageAlign = ImageAlign.AbsMiddle
        __ctrl.ToolTip = "Click to toggle visibility"
        ' Clicking posts back without running the page's validators, so an invalid value elsewhere
        ' on the form does not block the click.
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115654, 180, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the secret key cell and row and opens the API HostName row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control456() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>API HostName</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115834, 273, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Duo API host name box, using the same width and typing limit as the other Duo
    ''' text boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDuoAPIHostName() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.DuoAPIHostName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoAPIHostName"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116107, 100, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Duo table and writes the heading for the Duo read-only username option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control457() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                             <br /> " & vbCrLf & "                            <strong>Make the Duo Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116207, 335, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Preselected Yes, so by default the Duo username field is read only. This differs from the
    ''' AuthAnvil read-only list, which defaults to No.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control459() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control460() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the preselected Yes and then No to the Duo read-only list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control458(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control459()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control460()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Creates the Duo read-only username choice and stores it in Me.DuoUsernameReadOnly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDuoUsernameReadOnly() As RadioButtonList
        Dim __ctrl As RadioButtonList
        __ctrl = New RadioButtonList()
        Me.DuoUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoUsernameReadOnly"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control458(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116542, 320, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Duo div and fieldset, opens the SafeNet fieldset with its title, and writes the
    ''' heading for the SafeNet username auto-populate option.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control461() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                         </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">SafeNet Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Auto-populate the SafeNet UserName field for the user:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116862, 510, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Yes item for the SafeNet auto-populate option, preselected like the AuthAnvil one, so
    ''' the default is Yes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control463() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The No item for the SafeNet auto-populate option, with the string value "False" and no
    ''' default selection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control464() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

End Class
End Namespace
