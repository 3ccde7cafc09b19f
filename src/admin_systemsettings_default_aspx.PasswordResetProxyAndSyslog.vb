' Builds the server controls and fixed HTML for the password reset options tab, and for the
' syslog, proxy and X-Forwarded-For settings that follow it on the system settings page. Each
' named-control builder creates a new control, stores it in the page field of the same name so
' page code can read and set it, applies the stylesheet skin, sets its properties, passes it to
' __PageInspector_SetTraceData and returns it. The LiteralControl builders return the static HTML
' that sits between those controls, so the tags they open and close balance only when their
' results are rendered in the order shown. __BuildControlPasswordResetPage is the only builder
' that nests controls: it calls the others and adds their results to a Telerik RadPageView in
' render order.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the APREnabled check box list. DebuggerNonUserCode makes a debugger using Just My
    ''' Code step over this and every other builder here. Because AutoPostBack is True, ticking or
    ''' clearing any box submits the form at once, so server-side change handling runs without a
    ''' separate save click.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAPREnabled() As CheckBoxList
        Dim ctrl As New CheckBoxList()
        ' The field is assigned before any property is set, so it refers to this instance from the
        ' moment the builder runs.
        APREnabled = ctrl
        ' The skin is applied before the ID and the explicit properties below. Any property set
        ' afterwards overrides the same property from a stylesheet-theme skin; moving this call
        ' later would let the skin overwrite those values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "APREnabled"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        ' The list items are added to ctrl.Items by __BuildControl__control1173 before the control
        ' is returned, so the list is never handed out empty of its declared items.
        __BuildControl__control1173(ctrl.Items)
        ' Every builder in this file that returns a control passes it here just before returning
        ' it. The last array element is True for the literal HTML blocks and False for the
        ' controls that have an ID.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241377, 355, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1176() As LiteralControl
        ' This literal follows the APREnabled list inside the tab and carries the bold label for
        ' the ODAC install path. The ODPNETFolder box is added directly after it.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                                <br />" & vbCrLf & "                                    " & vbCrLf & "                                 <strong>Path to where you have installed the Oracle Data Access Components (ODAC):</strong>" & vbCrLf & "                                 <br />" & vbCrLf & "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241732, 282, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlODPNETFolder() As TextBox
        Dim ctrl As New TextBox()
        ODPNETFolder = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ODPNETFolder"
        ' MaxLength renders as the input's maxlength attribute, so the browser stops typing at 255
        ' characters. The limit is not rechecked when the value is posted back.
        ctrl.MaxLength = 255
        ctrl.Width = New Unit(300.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242014, 90, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1177() As LiteralControl
        ' This literal is the last child of the tab. It closes the inner div, the fieldset and the
        ' outer div, so it must stay after every control that sits inside them.
        Dim ctrl As New LiteralControl(vbCrLf & "                                 <br />                               " & vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                          " & vbCrLf & "                            <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242104, 255, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordResetPage() As RadPageView
        Dim ctrl As New RadPageView()
        PasswordResetPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetPage"
        ' The opening literal is built before anything else and becomes the first child, so the
        ' HTML it starts wraps all the controls after it.
        Dim introLiteral As LiteralControl = __BuildControl__control1162()
        Dim aprEnabledList As CheckBoxList
        Dim odacLiteral As LiteralControl
        Dim odpFolderBox As TextBox
        Dim closingLiteral As LiteralControl
        Dim validateList As RadioButtonList
        Dim validateLiteral As LiteralControl
        Dim adActionsList As RadioButtonList
        Dim adActionsLiteral As LiteralControl
        Dim purgeBox As TextBox
        Dim purgeLiteral As LiteralControl
        Dim delayBox As TextBox
        Dim delayLiteral As LiteralControl
        ' Children are added through IParserAccessor.AddParsedSubObject, the same path used when a
        ' page is parsed, so each one lands in the page view's Controls collection in call order.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(introLiteral)
        ' Each control is followed by the literal that holds the HTML up to the next control.
        ' Thirteen children are added in total: the opening literal, then six control and literal
        ' pairs.
        validateList = __BuildControlValidateADPasswordsInSync()
        parser.AddParsedSubObject(validateList)
        validateLiteral = __BuildControl__control1166()
        parser.AddParsedSubObject(validateLiteral)
        adActionsList = __BuildControlAllowADActions()
        parser.AddParsedSubObject(adActionsList)
        adActionsLiteral = __BuildControl__control1170()
        parser.AddParsedSubObject(adActionsLiteral)
        purgeBox = __BuildControlPurgeFailedResetHistory()
        parser.AddParsedSubObject(purgeBox)
        purgeLiteral = __BuildControl__control1171()
        parser.AddParsedSubObject(purgeLiteral)
        delayBox = __BuildControlDelayPasswordResetTasks()
        parser.AddParsedSubObject(delayBox)
        delayLiteral = __BuildControl__control1172()
        parser.AddParsedSubObject(delayLiteral)
        ' The APREnabled list, the ODAC label, the ODPNETFolder box and the closing literal are
        ' added last. The closing literal must stay at the very end, because it ends the markup
        ' that the opening literal started.
        aprEnabledList = __BuildControlAPREnabled()
        parser.AddParsedSubObject(aprEnabledList)
        odacLiteral = __BuildControl__control1176()
        parser.AddParsedSubObject(odacLiteral)
        odpFolderBox = __BuildControlODPNETFolder()
        parser.AddParsedSubObject(odpFolderBox)
        closingLiteral = __BuildControl__control1177()
        parser.AddParsedSubObject(closingLiteral)
        ' The page view is traced only after all thirteen children are in place.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237955, 4426, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1178() As LiteralControl
        ' This literal sits between the two tabs and is not added to PasswordResetPage. Its HTML
        ' comments reach the browser unchanged and mark where one tab ends and the next begins.
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Password Reset Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Proxy & Syslog Servers Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242381, 146, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1179() As LiteralControl
        ' Opens the padded div and the Syslog Server Details fieldset, writes the explanatory
        ' text, and starts a three-column table: a 120px label cell, a 15px spacer and a value
        ' cell. The first row is left open in its value cell for SyslogServer.
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Syslog Server Details</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                        If you would like to send all Audit log details to a Syslog server, please specify a Host Name and Port number below:<br />" & vbCrLf & "                        (Note: Specifying a syslog server for the first time will send all audit records to your syslog server)<br /><br />" & vbCrLf & "                        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                         <tr>" & vbCrLf & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                Syslog Server :" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242584, 1092, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSyslogServer() As TextBox
        Dim ctrl As New TextBox()
        SyslogServer = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyslogServer"
        ' The host name field accepts up to 100 characters in the browser and is 170px wide, the
        ' same as the other single-line boxes in this tab.
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 243676, 90, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1180() As LiteralControl
        ' Closes the server row and opens the Port Number row, ending inside the value cell that
        ' SyslogServerPort fills.
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                Port Number:" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 243766, 504, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSyslogServerPort() As TextBox
        Dim ctrl As New TextBox()
        SyslogServerPort = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyslogServerPort"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        ' The Text property starts every request as "514", the well-known syslog port. It keeps
        ' that value until posted data or page code replaces it, so a fresh form always shows 514.
        ctrl.Text = "514"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244270, 97, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1181() As LiteralControl
        ' Closes the port row and opens the Date Formatting row, ending inside the cell that holds
        ' the format box, the refresh button and the example label.
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr><tr>" & vbCrLf & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                Date Formatting:" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244367, 482, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSyslogDateFormat() As TextBox
        Dim ctrl As New TextBox()
        SyslogDateFormat = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyslogDateFormat"
        ' The date format string is capped at 50 characters in the browser.
        ctrl.MaxLength = 50
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244849, 93, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1182() As LiteralControl
        ' Puts a non-breaking space between the date format box and the refresh button so the two
        ' never touch.
        Dim ctrl As New LiteralControl("&nbsp; " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244942, 41, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSyslogFormatButton() As ImageButton
        Dim ctrl As New ImageButton()
        SyslogFormatButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyslogFormatButton"
        ctrl.ImageUrl = "~/images/black-sync-16.png"
        ctrl.ImageAlign = ImageAlign.NotSet
        ctrl.ToolTip = "Click to refresh date format example"
        ctrl.CausesValidation = False
        ' SetAttribute through IAttributeAccessor writes the style straight onto the rendered
        ' element, lowering the 16px icon by 2px to line up with the text box.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: -2px")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244983, 216, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1183() As LiteralControl
        ' Leaves a <strong> tag open so the SysLogDateExample label that follows renders in bold.
        ' The next literal closes it.
        Dim ctrl As New LiteralControl("&nbsp;" & vbCrLf & "                                <br />" & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245199, 88, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSysLogDateExample() As Label
        ' No text is set here, so the label renders as an empty span until page code fills it.
        Dim ctrl As New Label()
        SysLogDateExample = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SysLogDateExample"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245287, 61, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1184() As LiteralControl
        ' Closes the bold example and the date row, then opens the Protocol row, ending inside the
        ' cell for the SyslogUDP list.
        Dim ctrl As New LiteralControl("</strong> " & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>                        <tr>" & vbCrLf & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                Protocol:" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245348, 509, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1186() As ListItem
        ' A ListItem is not a control, so it gets no skin, ID or trace call. Choosing UDP posts
        ' the string "True" as the list's value.
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "UDP"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1187() As ListItem
        ' Choosing TCP posts the string "False". Code that reads SyslogUDP.SelectedValue sees a
        ' boolean-shaped string, not a protocol name.
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "TCP"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control1185(ByVal __ctrl As ListItemCollection)
        Dim udpItem As ListItem = __BuildControl__control1186()
        __ctrl.Add(udpItem)
        Dim tcpItem As ListItem = __BuildControl__control1187()
        __ctrl.Add(tcpItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlSyslogUDP() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        SyslogUDP = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyslogUDP"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The inline negative left margin pulls the radio list 8px left, lining its first button
        ' up with the text boxes above it.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: -8px;")
        __BuildControl__control1185(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245857, 330, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1188() As LiteralControl
        ' Closes the syslog table, div and fieldset, then opens the Proxy Server Details fieldset
        ' with its introductory text. It ends where the info icon is placed.
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        </div>" & vbCrLf & "                             </fieldset>" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Proxy Server Details</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                                  If your organisation uses a proxy server to access the Internet, please specify the details below (used for checking for new builds of Passwordstate):" & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246187, 649, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage17() As WebControls.Image
        Dim ctrl As New WebControls.Image()
        Image17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image17"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom aligns the icon with the bottom of the text line so it sits level with the
        ' note that follows.
        ctrl.ImageAlign = ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246836, 100, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1189() As LiteralControl
        ' Writes the note text after the icon, starts the proxy table using the same three-column
        ' layout as the syslog table, and opens the Proxy Server row.
        Dim ctrl As New LiteralControl("&nbsp;Note: If you have the account below stored in a Password List which also allows synchronizing of passwords into Active Directory or local Windows Servers, then the password below will also be updated when a synchronization occurs." & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                            Proxy Server :" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246936, 910, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlProxyServer() As TextBox
        Dim ctrl As New TextBox()
        ProxyServer = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProxyServer"
        ' Whatever is typed here is taken as a single string. The hint that follows asks for
        ' "ServerName:PortNumber", for example "proxy01:8080", but nothing in this builder splits
        ' or checks it.
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247846, 89, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1190() As LiteralControl
        ' Adds the format hint after the proxy server box, closes that row and opens the User Name
        ' row.
        Dim ctrl As New LiteralControl(" Format is ""ServerName:PortNumber""" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                            User Name :" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247935, 657, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlProxyUserName() As TextBox
        Dim ctrl As New TextBox()
        ProxyUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProxyUserName"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 248592, 91, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1191() As LiteralControl
        ' Adds the hint that credentials are optional, closes the user name row and opens the
        ' Password row.
        Dim ctrl As New LiteralControl(" Only specify UserName & Password if you need to authenticate" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                            Password :" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 248683, 683, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlProxyPassword() As TextBox
        Dim ctrl As New TextBox()
        ProxyPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProxyPassword"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        ' Password mode renders an input of type password. The TextBox does not write its Text
        ' back into the rendered value, so after any postback the box reaches the browser empty.
        ctrl.TextMode = TextBoxMode.Password
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        ' Both AutoCompleteType.Disabled and the explicit autocomplete="off" attribute ask the
        ' browser not to offer or save values for this field.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 249366, 158, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1192() As LiteralControl
        ' Whitespace only; it keeps a line break between the password box and the button that
        ' follows it.
        Dim ctrl As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 249524, 46, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlVisibilityButton() As ImageButton
        Dim ctrl As New ImageButton()
        VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "Click to toggle password visibility"
        ' A positive tabindex of 101 puts this button ahead of any element without a tabindex in
        ' keyboard order, after elements with a lower positive value.
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 249570, 196, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control1193() As LiteralControl
        ' Closes the proxy table and fieldset, opens the X-Forwarded-For Support fieldset with its
        ' usage notes, and leaves a top-aligned table cell open for the address box.
        Dim ctrl As New LiteralControl("&nbsp;" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                            </div>" & vbCrLf & "                       </fieldset>" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">X-Forwarded-For Support</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                                 When Passwordstate adds auditing data to the database, it records the IP Address of the client who initiated an action which triggered the audit event." & vbCrLf & "                                 <br /><br />" & vbCrLf & "                                 Passwordstate supports the ""X-Forwarded-For (XFF) HTTP header field"" for identifying the originating IP address of a client. If you use any form of Load Balancing, Firewalls or Proxy Server caching, you can configure the IP Address(es) of these trusted devices so the correct IP Address of the client is reported, instead of the IP Address of the Load Balancer/Proxy." & vbCrLf & "                                 <br /><br />" & vbCrLf & "                                 <strong>Note 1:</strong> You can specify ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168.2.254, or you can specify individual IP Addresses such as 192.168.1.50<br />" & vbCrLf & "                                 <strong>Note 2:</strong> Specify one IP Address or range per line<br /><br />" & vbCrLf & vbCrLf & "                                 <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 249766, 1643, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlXForwardedAddresses() As TextBox
        Dim ctrl As New TextBox()
        XForwardedAddresses = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "XForwardedAddresses"
        ctrl.Width = New Unit(1050.0, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 251409, 112, False})
        Return ctrl
    End Function
End Class
End Namespace
