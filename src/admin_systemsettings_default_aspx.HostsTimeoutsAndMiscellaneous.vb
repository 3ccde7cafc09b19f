' Builds, as server controls, the last part of the Hosts settings page view and the first part of
' the Miscellaneous settings, in the order they render. Each builder creates one control and
' stores it in the page field of the same name so page code can read and set it. It then applies
' the page skin, sets properties, passes the control to __PageInspector_SetTraceData and returns
' it. __BuildControlHostsPage calls these builders one after another and adds their results as
' children, mixing literal HTML fragments with input controls. List controls get their choices
' from helper Subs that fill the control's Items collection.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlOpenTimeout() As TextBox
        ' Assigning the new box to the OpenTimeout field first lets the page read and fill it
        ' after the tree is built, for example when loading or saving settings.
        Dim ctrl As New TextBox()
        OpenTimeout = ctrl
        ' The skin is applied before the explicit settings below, so ID, MaxLength and Width set
        ' here take precedence over any values from the page's style sheet theme.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OpenTimeout"
        ' MaxLength only limits how many characters the browser accepts. The box still holds free
        ' text, so any code that reads it must parse the number itself.
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(100.0, UnitType.Pixel)
        ' The call receives the control, Nothing, two numbers and a flag. In this file the flag is
        ' True for LiteralControl fragments and False for every other control, and ListItem
        ' objects are never passed.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162539, 89, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control673() As LiteralControl
        ' This fragment supplies the " milliseconds" unit for the OpenTimeout box in front of it
        ' and the label for the OperationTimeout box after it. Moving either box breaks that
        ' pairing.
        Dim ctrl As New LiteralControl(" milliseconds" & vbCrLf & "                        <br />   <br />    " & vbCrLf & vbCrLf & "                        <strong>Specify the the maximum time that any operation can run:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162628, 165, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOperationTimeout() As TextBox
        Dim ctrl As New TextBox()
        OperationTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OperationTimeout"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(100.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162793, 94, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control674() As LiteralControl
        ' Closes the fieldset and div of the Hosts page view, so this fragment must remain the
        ' final child added in __BuildControlHostsPage or the markup would be left unbalanced.
        Dim ctrl As New LiteralControl(" milliseconds" & vbCrLf & "                        <br /> " & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & "                                                             " & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162887, 220, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsPage() As RadPageView
        Dim ctrl As New RadPageView()
        HostsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostsPage"
        ' Children go in through IParserAccessor.AddParsedSubObject, so the order of the calls
        ' below is the order in which the page view renders them.
        Dim parser As IParserAccessor = ctrl
        ' The 23 calls alternate between literal fragments and input controls. Each fragment
        ' carries the units or closing markup for the input before it and the label for the input
        ' after it, so inserting a new setting means adding both a control and a matching
        ' fragment.
        parser.AddParsedSubObject(Me.__BuildControl__control648())
        parser.AddParsedSubObject(Me.__BuildControlVirtualMachineType())
        parser.AddParsedSubObject(Me.__BuildControl__control657())
        parser.AddParsedSubObject(Me.__BuildControlManagedHostOfflineDays())
        parser.AddParsedSubObject(Me.__BuildControl__control658())
        parser.AddParsedSubObject(Me.__BuildControlManagedHostOfflineProcess())
        parser.AddParsedSubObject(Me.__BuildControl__control663())
        parser.AddParsedSubObject(Me.__BuildControlUnmanagedHostOfflineDays())
        parser.AddParsedSubObject(Me.__BuildControl__control664())
        parser.AddParsedSubObject(Me.__BuildControlUnmanagedHostOfflineProcess())
        parser.AddParsedSubObject(Me.__BuildControl__control668())
        parser.AddParsedSubObject(Me.__BuildControlPingPacketSize())
        parser.AddParsedSubObject(Me.__BuildControl__control669())
        parser.AddParsedSubObject(Me.__BuildControlHBPingRequests())
        parser.AddParsedSubObject(Me.__BuildControl__control670())
        parser.AddParsedSubObject(Me.__BuildControlHBPingTimeout())
        parser.AddParsedSubObject(Me.__BuildControl__control671())
        parser.AddParsedSubObject(Me.__BuildControlHBOpenPortTimeout())
        parser.AddParsedSubObject(Me.__BuildControl__control672())
        parser.AddParsedSubObject(Me.__BuildControlOpenTimeout())
        parser.AddParsedSubObject(Me.__BuildControl__control673())
        parser.AddParsedSubObject(Me.__BuildControlOperationTimeout())
        parser.AddParsedSubObject(Me.__BuildControl__control674())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157618, 5511, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control675() As LiteralControl
        ' Only HTML comments and whitespace marking the end of the Hosts tab and the start of the
        ' Miscellaneous tab, so it adds no visible content.
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163129, 120, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control676() As LiteralControl
        ' Opens a div and a three-column table and writes the locale row up to its value cell.
        ' __BuildControl__control677 continues the table and __BuildControl__control678 closes it,
        ' so the three must keep this order around the inputs they frame.
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                       <br />" & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""tdStyle"">Default Locale (Date Format)<span class=""requiredField"">*</span></td>" & vbCrLf & "                            <td class=""tdStyle"">:&nbsp;</td>" & vbCrLf & "                            <td class=""tdStyle"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163308, 454, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As RadComboBox
        Dim ctrl As New RadComboBox()
        LocaleComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LocaleComboBox"
        ' Skin is set after ApplyStyleSheetSkin, so "Metro" takes the place of any skin supplied
        ' by the theme.
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(420.0, UnitType.Pixel)
        ' The drop-down grows up to 300 pixels and then scrolls, so a long locale list does not
        ' run off the page.
        ctrl.MaxHeight = New Unit(300.0, UnitType.Pixel)
        ' Sorting is ascending, so the listed order depends on the items the page adds, not on the
        ' order they are added.
        ctrl.Sort = RadComboBoxSort.Ascending
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163762, 140, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control677() As LiteralControl
        ' Closes the locale row and opens the inactivity row. The label gives the unit as minutes,
        ' unlike the millisecond host timeouts above.
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""tdStyle"">Inactivity Time Out (mins)<span class=""requiredField"">*</span></td>" & vbCrLf & "                            <td class=""tdStyle"">:&nbsp;</td>" & vbCrLf & "                            <td class=""tdStyle"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163902, 359, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlInactivityTimeout() As TextBox
        Dim ctrl As New TextBox()
        InactivityTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "InactivityTimeout"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(130.0, UnitType.Pixel)
        ' "0" is only the initial text. The box keeps it unless page code writes the stored
        ' setting into InactivityTimeout.
        ctrl.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164261, 96, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control678() As LiteralControl
        ' Closes the table opened in __BuildControl__control676, then writes the Base URL prompt
        ' that belongs to the SiteURL box after it.
        Dim ctrl As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>Specify the Base URL for your site, which is used within the body of emails, permalinks, etc:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164357, 308, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSiteURL() As TextBox
        Dim ctrl As New TextBox()
        SiteURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SiteURL"
        ' MaxLength is 200 here, twice the other text boxes in this file, to leave room for a full
        ' URL.
        ctrl.MaxLength = 200
        ctrl.Width = New Unit(420.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164665, 85, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control679() As LiteralControl
        ' Fragment text for the ForceSSL choice. It says HTTPS is enforced only when the IIS HTTPS
        ' binding uses port 443.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Force the use of an SSL Certificate (HTTPS) - the Web Tier will redirect to HTTPS, and the API will return a 403 Forbidden message if HTTPS is not used - your HTTPS binding in IIS must be on Port 443 for this feature to work:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164750, 330, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control681() As ListItem
        Dim item As New ListItem()
        ' Choices carry the strings "True" and "False" as values, so the selected value comes back
        ' as text that must be compared or parsed as such.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control682() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control680(ByVal __ctrl As ListItemCollection)
        ' Items are added Yes then No. With horizontal layout that is also their left-to-right
        ' order.
        __ctrl.Add(Me.__BuildControl__control681())
        __ctrl.Add(Me.__BuildControl__control682())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlForceSSL() As RadioButtonList
        ' A RadioButtonList allows at most one choice. Neither item is marked selected here, so a
        ' choice is shown only after the user picks one or page code sets it.
        Dim ctrl As New RadioButtonList()
        ForceSSL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ForceSSL"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Fills ForceSSL.Items through the helper Sub rather than returning a collection, so the
        ' items belong to this list.
        Me.__BuildControl__control680(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165080, 265, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control683() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>Show Auditing data in the Recent Activity Grid to users with the following permissions:</strong>&nbsp;" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165345, 186, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control685() As ListItem
        Dim item As New ListItem()
        ' All five role items below use the same Value "True", so a checked item cannot be
        ' identified by its value. It has to be told apart by Text or by position.
        item.Value = "True"
        item.Text = "List Administrator"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control686() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Modify"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control687() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "View"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control688() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Guest"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control689() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Security Administrator"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control684(ByVal __ctrl As ListItemCollection)
        ' The order here fixes each item's index: 0 List Administrator, 1 Modify, 2 View, 3 Guest,
        ' 4 Security Administrator. Code that reads the boxes by index depends on this order.
        __ctrl.Add(Me.__BuildControl__control685())
        __ctrl.Add(Me.__BuildControl__control686())
        __ctrl.Add(Me.__BuildControl__control687())
        __ctrl.Add(Me.__BuildControl__control688())
        __ctrl.Add(Me.__BuildControl__control689())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowRecentActivityGridTo() As CheckBoxList
        ' Unlike ForceSSL, a CheckBoxList lets any number of roles be checked at once, including
        ' none.
        Dim ctrl As New CheckBoxList()
        ShowRecentActivityGridTo = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowRecentActivityGridTo"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control684(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165531, 528, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control690() As LiteralControl
        ' Prompt for the NodeAnimationCount box. The loading icon appears only when the node count
        ' is greater than the entered value, so at the initial "0" any non-empty tree qualifies.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>When expanding/collapsing nodes in the Passwords Navigation Tree, show a loading animation icon when the count of nodes in the tree is greater than :</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166059, 254, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNodeAnimationCount() As TextBox
        Dim ctrl As New TextBox()
        NodeAnimationCount = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NodeAnimationCount"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(130.0, UnitType.Pixel)
        ' As with InactivityTimeout, "0" is only the initial text until page code loads the stored
        ' value.
        ctrl.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166313, 97, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control691() As LiteralControl
        ' Explains that once the retry limit is reached the last generated password is kept, even
        ' if it fails the strength policy.
        Dim ctrl As New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When generating a password based on a Password Generator Policy, perform the following number of retries to ensure the password meets the strength of the selected Password Strength Policy:</strong>&nbsp;(the last password generated will be used if the retry count below is reached)<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166410, 420, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGenComplianceRetries() As TextBox
        Dim ctrl As New TextBox()
        PasswordGenComplianceRetries = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordGenComplianceRetries"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(130.0, UnitType.Pixel)
        ' Starts with 50 retries. Raising the number means more attempts before falling back to
        ' the last generated password.
        ctrl.Text = "50"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166830, 108, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control692() As LiteralControl
        ' Prompt for the HTML report size limit. Its choices are the RadComboBoxItem builders that
        ' follow.
        Dim ctrl As New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Limit the size of scheduled HTML email reports to (large HTML reports can cause performance issues when viewing, and CSV attached reports are recommended instead):</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166938, 311, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Size-limit items keep Value in kilobytes even when Text says MB. For example, "1.5 MB" is
    ''' 1.5 × 1024 = 1536, and "3.0 MB" is 3 × 1024 = 3072. The items step by 256 KB up to 1.0 MB,
    ''' then by 512 KB.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control694() As RadComboBoxItem
        ' Each size option is built on its own with the page skin applied, and none is marked
        ' selected here.
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "256 KB"
        item.Value = "256"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 167421, 53, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control695() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "512 KB"
        item.Value = "512"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 167504, 53, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control696() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "768 KB"
        item.Value = "768"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 167587, 53, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control697() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "1.0 MB"
        item.Value = "1024"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 167670, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control698() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "1.5 MB"
        item.Value = "1536"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 167754, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control699() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "2.0 MB"
        item.Value = "2048"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 167838, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control700() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "2.5 MB"
        item.Value = "2560"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 167922, 54, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control701() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "3.0 MB"
        ' 3.0 MB, or 3072 KB, is the largest of the eight size options here. Adding a larger limit
        ' means adding another item that follows the same kilobyte rule.
        item.Value = "3072"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 168006, 54, False})
        Return item
    End Function

End Class
End Namespace
