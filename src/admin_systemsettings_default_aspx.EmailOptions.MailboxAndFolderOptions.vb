' Builds the Email Options and Folder Options tabs of the system-settings page as Telerik
' RadPageView controls, together with the mailbox credential block and test-email link inside the
' Email Options tab. Each control builder creates a control, points the matching page field at it
' so the code-behind reads and sets that same instance, applies the page's stylesheet skin before
' setting explicit properties, and returns the control to its parent builder. Parent builders
' append children with IParserAccessor.AddParsedSubObject, alternating static LiteralControl
' markup with server controls, so the call order is the render order and is what keeps the table
' and div tags balanced. The Yes/No and View/Modify option lists are filled by small helpers that
' add fresh ListItem objects to the list's Items collection in a fixed order.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the masked password input of the mailbox block; the page field is assigned first, so
    ''' the code-behind works with the same instance that MailboxSettings places on the page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.Password = __ctrl
        ' The skin is applied before the ID, mode and width are set, so these explicit assignments
        ' override any skin values instead of being overwritten by them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Password"
        ' Password mode renders a masked input, and the current Text is not written back into the
        ' rendered markup, so a saved password is never echoed to the browser and the box renders
        ' empty after each postback even though Text holds the posted value during that request.
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        ' The raw autocomplete attribute is set alongside AutoCompleteType.Disabled, so both ask
        ' the browser not to fill this field from stored entries.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' 170 pixels matches the DomainName box, so the inputs in the mailbox table line up.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Passes the control, Nothing, two integers and a flag to __PageInspector_SetTraceData; in
        ' this class the flag is False for server controls and True for literal fragments, and the
        ' ListItem builders make no such call.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151582, 137, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control613() As Global.System.Web.UI.LiteralControl
        ' Closes the password cell and row, then opens the Domain Name row up to its input cell;
        ' the markup is only balanced when the DomainName box and __BuildControl__control614
        ' follow it in that order.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""style12"">Domain Name</td>" & vbCrLf & "                                <td class=""style3"">" & vbCrLf & "                                    :</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151719, 351, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainName() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.DomainName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DomainName"
        ' MaxLength renders as the input's maxlength attribute, so a browser stops typing at 50
        ' characters; the property does not shorten a longer value that reaches the server in a
        ' post.
        __ctrl.MaxLength = 50
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152070, 87, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control614() As Global.System.Web.UI.LiteralControl
        ' Closes the Domain Name cell, its row and the table that the earlier literal fragments in
        ' MailboxSettings opened.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152157, 130, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the mailbox user name, password and domain name inputs in a server-side div, so the
    ''' whole block is reachable as one unit through the MailboxSettings field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMailboxSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MailboxSettings = __ctrl
        __ctrl.ID = "MailboxSettings"
        ' The block starts visible; because the style is a raw attribute, hiding it means
        ' replacing this style value or setting Visible on the field.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' Children alternate markup and inputs, each literal closing the previous cell and opening
        ' the next, so inserting or moving an input needs matching changes to the literals on both
        ' sides of it.
        __parser.AddParsedSubObject(Me.__BuildControl__control610())
        __parser.AddParsedSubObject(Me.__BuildControlImage9())
        __parser.AddParsedSubObject(Me.__BuildControl__control611())
        __parser.AddParsedSubObject(Me.__BuildControlUserName())
        __parser.AddParsedSubObject(Me.__BuildControl__control612())
        __parser.AddParsedSubObject(Me.__BuildControlPassword())
        __parser.AddParsedSubObject(Me.__BuildControl__control613())
        __parser.AddParsedSubObject(Me.__BuildControlDomainName())
        __parser.AddParsedSubObject(Me.__BuildControl__control614())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150251, 2042, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control615() As Global.System.Web.UI.LiteralControl
        ' Opens a 370-pixel right-aligned div after a line break; the first closing div in
        ' __BuildControl__control617 ends it after the TestButton.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <br />" & vbCrLf & "                    <div style=""width: 370px; text-align: right;"">" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152293, 122, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control616() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Test Email")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152525, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The link caption is added as a child literal rather than through the Text property, so the
    ''' anchor's contents come from __BuildControl__control616.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTestButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.TestButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TestButton"
        __ctrl.CssClass = "stLink2"
        ' Runs TestEmailSettings('Start') in the browser on click; the attribute has no return
        ' statement, so the link's own postback is cancelled only if that function stops the event
        ' itself.
        __ctrl.OnClientClick = "TestEmailSettings('Start');"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control616())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152415, 137, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control617() As Global.System.Web.UI.LiteralControl
        ' Closes the right-aligned button div and then the outer div, pairing with opening tags in
        ' earlier literals of this tab.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152552, 74, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the Email Options tab from setting controls, from FailedLoginAttemptsAlert through
    ''' MailTLS, each sitting between literals that carry its label and table markup, followed by
    ''' the mailbox block and the test link; reordering these calls reorders the screen and can
    ''' unbalance the surrounding tags.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmailOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.EmailOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EmailOptionsPage"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control572())
        __parser.AddParsedSubObject(Me.__BuildControlFailedLoginAttemptsAlert())
        __parser.AddParsedSubObject(Me.__BuildControl__control576())
        __parser.AddParsedSubObject(Me.__BuildControlSendSelfDestructFromUser())
        __parser.AddParsedSubObject(Me.__BuildControl__control580())
        __parser.AddParsedSubObject(Me.__BuildControlFailedLoginThresholdCount())
        __parser.AddParsedSubObject(Me.__BuildControl__control581())
        __parser.AddParsedSubObject(Me.__BuildControlFailedLoginThresholdTime())
        __parser.AddParsedSubObject(Me.__BuildControl__control582())
        __parser.AddParsedSubObject(Me.__BuildControlExcessiveEvents())
        __parser.AddParsedSubObject(Me.__BuildControl__control583())
        __parser.AddParsedSubObject(Me.__BuildControlExcessiveMinutes())
        __parser.AddParsedSubObject(Me.__BuildControl__control584())
        __parser.AddParsedSubObject(Me.__BuildControlSendAccessRequestsToSecurityAdmins())
        __parser.AddParsedSubObject(Me.__BuildControl__control589())
        __parser.AddParsedSubObject(Me.__BuildControlSendAccessRequestsTo())
        __parser.AddParsedSubObject(Me.__BuildControl__control593())
        __parser.AddParsedSubObject(Me.__BuildControlExportPasswordsAlert())
        __parser.AddParsedSubObject(Me.__BuildControl__control598())
        __parser.AddParsedSubObject(Me.__BuildControlEmailServer())
        __parser.AddParsedSubObject(Me.__BuildControl__control599())
        __parser.AddParsedSubObject(Me.__BuildControlPortNumber())
        __parser.AddParsedSubObject(Me.__BuildControl__control600())
        __parser.AddParsedSubObject(Me.__BuildControlMB_SMTPAddress())
        __parser.AddParsedSubObject(Me.__BuildControl__control601())
        __parser.AddParsedSubObject(Me.__BuildControlUseMailboxtoSend())
        __parser.AddParsedSubObject(Me.__BuildControl__control605())
        __parser.AddParsedSubObject(Me.__BuildControlMailTLS())
        __parser.AddParsedSubObject(Me.__BuildControl__control609())
        ' MailboxSettings goes after MailTLS and before the test link, so the credential block
        ' renders below the mail server options and above the Test Email link.
        __parser.AddParsedSubObject(Me.__BuildControlMailboxSettings())
        __parser.AddParsedSubObject(Me.__BuildControl__control615())
        __parser.AddParsedSubObject(Me.__BuildControlTestButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control617())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141648, 11000, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control618() As Global.System.Web.UI.LiteralControl
        ' Emits HTML comments marking the end of the Email Options tab and the start of the Folder
        ' Options tab.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Email Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Folder Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152648, 129, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control619() As Global.System.Web.UI.LiteralControl
        ' Opens a padded div and writes the intro and the first question heading; the div stays
        ' open across all Folder Options lists until __BuildControl__control639 closes it.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                        Please select options for Folders in Passwordstate as appropriate." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow Permissions on Folders to be managed manually (by default, permissions on nested Password Lists are propagated upwards to upper level Folders):</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152836, 434, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control621() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        ' The values are the strings "True" and "False" rather than the Yes/No text, so a
        ' SelectedValue can go straight to Boolean.Parse: choosing No yields "False", which parses
        ' to False.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control622() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the passed collection in a fixed order, Yes at index 0 and No at index 1, so
    ''' SelectedIndex 0 means True; neither item is marked selected here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control620(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control621()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control622()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Horizontal Yes/No choice on managing folder permissions manually; AutoPostBack posts the
    ''' page on every change of selection, unlike AllowPermissionProp, FolderModifyDelete and
    ''' FolderModifyEdit, whose values only travel with the next postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowManageFolderPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowManageFolderPermissions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowManageFolderPermissions"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        ' The Items collection is passed to the helper after the list's properties are set, so the
        ' helper fills this list in place without returning anything.
        Me.__BuildControl__control620(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153270, 316, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control623() As Global.System.Web.UI.LiteralControl
        ' Ends the previous question with two line breaks and writes the heading for the
        ' AllowPermissionProp list.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & "                                      " & vbCrLf & "                        <strong>Enable the 'Propagate Permissions Downwards' feature for top level Folders:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153586, 254, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control625() As Global.System.Web.UI.WebControls.ListItem
        ' A separate instance from the Yes item of ShowManageFolderPermissions, so selecting it
        ' here does not change the Selected state of that list's item.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control626() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same fixed order as the other Yes/No helpers: Yes at index 0 with "True", No at index 1 with
    ''' "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control624(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control625()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control626()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Yes/No choice on the downward-propagation feature for top-level folders; without
    ''' AutoPostBack, a change is only sent with the next postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowPermissionProp() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AllowPermissionProp = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowPermissionProp"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control624(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153840, 288, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control627() As Global.System.Web.UI.LiteralControl
        ' Writes the heading for the CreateFParentAccess check boxes, which state the
        ' parent-folder rights needed to create nested folders.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating nested Folders, users must have the following permissions on the parent Folder (Admin access is always allowed):</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154128, 267, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control629() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        ' View and Modify both carry the Value "True", so SelectedValue is "True" whenever either
        ' box is ticked and Items.FindByValue("True") returns the View item; telling them apart
        ' needs each item's Selected flag by index or Text.
        __ctrl.Value = "True"
        __ctrl.Text = "View"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control630() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Modify"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds View at index 0 and Modify at index 1, so code reading the checks by position depends
    ''' on this order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control628(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control629()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control630()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' A CheckBoxList, so View and Modify can be ticked together or left both empty; AutoPostBack
    ''' posts the page on each tick or untick.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCreateFParentAccess() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList = New Global.System.Web.UI.WebControls.CheckBoxList()
        Me.CreateFParentAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CreateFParentAccess"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control628(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154395, 306, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control631() As Global.System.Web.UI.LiteralControl
        ' Writes the heading for FolderModifyDelete, the question on whether modify rights allow
        ' deleting a folder.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <strong>Allow users who have modify rights to Password Folders to delete those Folders:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154701, 220, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control633() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control634() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control632(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control633()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control634()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Yes/No choice bound to the FolderModifyDelete field, filled by __BuildControl__control632
    ''' with "True" at index 0 and "False" at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFolderModifyDelete() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.FolderModifyDelete = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FolderModifyDelete"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control632(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154921, 287, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As Global.System.Web.UI.LiteralControl
        ' Writes the heading for FolderModifyEdit, the question on whether modify rights allow
        ' editing a folder's name, description and permalink.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users who have modify rights to Password Folders to update the Folder Name, Description and Permalink fields:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155208, 256, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control637() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control638() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control636(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control637()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control638()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Yes/No choice bound to the FolderModifyEdit field, filled by __BuildControl__control636 in
    ''' the same True-then-False order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFolderModifyEdit() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.FolderModifyEdit = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FolderModifyEdit"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control636(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155464, 285, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control639() As Global.System.Web.UI.LiteralControl
        ' Closes the padded div opened by __BuildControl__control619, ending the Folder Options
        ' content.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155749, 110, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the Folder Options tab: the intro literal, then five option lists, each preceded
    ''' by its heading literal, and the closing literal; reordering these calls reorders the
    ''' questions on screen and must keep each heading beside its list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFolderOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.FolderOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FolderOptionsPage"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control619())
        __parser.AddParsedSubObject(Me.__BuildControlShowManageFolderPermissions())
        __parser.AddParsedSubObject(Me.__BuildControl__control623())
        __parser.AddParsedSubObject(Me.__BuildControlAllowPermissionProp())
        __parser.AddParsedSubObject(Me.__BuildControl__control627())
        __parser.AddParsedSubObject(Me.__BuildControlCreateFParentAccess())
        __parser.AddParsedSubObject(Me.__BuildControl__control631())
        __parser.AddParsedSubObject(Me.__BuildControlFolderModifyDelete())
        __parser.AddParsedSubObject(Me.__BuildControl__control635())
        __parser.AddParsedSubObject(Me.__BuildControlFolderModifyEdit())
        __parser.AddParsedSubObject(Me.__BuildControl__control639())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 152777, 3104, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control640() As Global.System.Web.UI.LiteralControl
        ' Emits HTML comments marking the end of the Folder Options tab and the start of the High
        ' Availability Options tab.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Folder Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of High Availability Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155881, 141, True})
        Return __ctrl
    End Function

End Class
End Namespace
