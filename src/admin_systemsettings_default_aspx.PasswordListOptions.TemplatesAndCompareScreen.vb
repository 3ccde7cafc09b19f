' Builds the Password List Options page view of the system settings tabs, the first settings of
' the Password Options view, and the Proxy & Syslog Servers page view. Each setting is a
' LiteralControl carrying its bold label and spacing, followed by its input: a RadioButtonList or
' CheckBoxList filled by ListItem builders, or a RadComboBox filled by RadComboBoxItem builders.
' Several item builders fill more than one list, so one edit there changes every list that calls
' it. The page view builders add label and input in pairs through IParserAccessor, and that order
' is the on-screen order.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Label for AddCreatorToTemplatePermissions. The two leading br tags make the vertical gap
    ''' after the previous setting. The br after the bold text puts the radio buttons on their own
    ''' line, and the trailing spaces only indent the source.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control980() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>When users create a Password List and copy permissions from another Password List or Template, also add permissions for the user creating the Password List:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 205967, 291, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the radio list that page code reads through the AddCreatorToTemplatePermissions
    ''' field. No AutoPostBack is set, so a change reaches the server with the next full submit
    ''' rather than at the click.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAddCreatorToTemplatePermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AddCreatorToTemplatePermissions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AddCreatorToTemplatePermissions"
        ' Horizontal repeat direction lays the options side by side in one row instead of stacking
        ' them.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items come from __BuildControl__control808, which also fills
        ' AllowImageChangeLinkingTemplate and SyncLinkedPasswordDeleteStatus. Changing that
        ' builder changes the options, and the values page code must expect, for all three lists.
        Me.__BuildControl__control808(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 206258, 324, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for HideInbuiltTemplates. It ends with a non-breaking space after the bold text rather
    ''' than a br.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control984() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Hide the Inbuilt Password List Templates from all users:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 206582, 192, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds HideInbuiltTemplates with the options from __BuildControl__control1092, the same
    ''' builder used by AutoSelectLinkTemplate and AllowUnlinkingTemplate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideInbuiltTemplates() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.HideInbuiltTemplates = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideInbuiltTemplates"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' AutoPostBack makes each change of selection submit the form at once, so server-side
        ' change handling runs right after the click. AutoSelectLinkTemplate and
        ' AllowUnlinkingTemplate use the same options without it.
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control1092(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 206774, 318, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for CopyTemplateFields. The parenthesized note after the bold text stays on the same
    ''' line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control988() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When copying settings from a Template to a Password List, also copy the following field values:</strong>&nbsp;(not applicable to Add Password List Wizard)" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 207092, 249, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Both items of CopyTemplateFields carry the Value "True" and differ only in Text. Code
    ''' reading the list must therefore tell them apart by index through Items(i).Selected, not by
    ''' value: SelectedValue yields "True" whether Password List Name, Description or both are
    ''' ticked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control990() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Password List Name"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control991() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Description"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fixes the item order of CopyTemplateFields: index 0 is Password List Name and index 1 is
    ''' Description. Reordering these Add calls swaps what each index means.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control989(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control990())
        __ctrl.Add(Me.__BuildControl__control991())
    End Sub

    ''' <summary>
    ''' A CheckBoxList, unlike the radio lists around it, lets both fields be ticked together, or
    ''' neither. With AutoPostBack, each tick or untick posts the page back straight away.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCopyTemplateFields() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList = New Global.System.Web.UI.WebControls.CheckBoxList()
        Me.CopyTemplateFields = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CopyTemplateFields"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control989(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 207341, 332, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for ShowAllTemplates. The br tags before it separate it from CopyTemplateFields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control992() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On screens which shows Password List Templates:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 207673, 160, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item values are the strings "True" and "False", not Booleans. ShowAllTemplates.SelectedValue
    ''' is "True" for showing every template and "False" for permission-filtered templates, so
    ''' comparisons must use those exact strings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control994() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Show All Templates regardless of the user's permissions"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control995() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "Show only Templates the user has access to"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the show-all item first, so it sits at index 0 and the access-filtered item at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control993(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control994())
        __ctrl.Add(Me.__BuildControl__control995())
    End Sub

    ''' <summary>
    ''' Builds ShowAllTemplates from the two items above. Like HideInbuiltTemplates, it posts back
    ''' as soon as the choice changes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowAllTemplates() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowAllTemplates = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowAllTemplates"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control993(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 207833, 404, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for AllowImageChangeLinkingTemplate, with the note that the Add Password List Wizard
    ''' is not covered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control996() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When copying settings from a Template to a Password List, allow a different image for the Password List to be selected:</strong>&nbsp;(not applicable to Add Password List Wizard)" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 208237, 274, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Shares its options with AddCreatorToTemplatePermissions through __BuildControl__control808.
    ''' Like that list, it waits for a full submit rather than posting back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowImageChangeLinkingTemplate() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AllowImageChangeLinkingTemplate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowImageChangeLinkingTemplate"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control808(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 208511, 324, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for OverrideNewSharedPasswordListSettings. Its note says the choice is ignored when
    ''' the Linked to Template option is selected; that rule is stated in the text, and nothing in
    ''' this builder ties the two controls together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1000() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                           " & vbCrLf & "                         <strong>When creating new Shared Password Lists, if there is a User Account Policy or a User Preference setting which copies settings/permissions from a Template, allow the user to override these settings:</strong>&nbsp;(will be ignored if the Linked to Template option is selected)" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 208835, 425, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Takes its options from __BuildControl__control450. That builder also fills
    ''' OverrideNewPrivatePasswordListSettings and CopyMoveForViewAccess, and
    ''' __BuildControl__control1022 forwards to it, so all these lists offer the same values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOverrideNewSharedPasswordListSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.OverrideNewSharedPasswordListSettings = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OverrideNewSharedPasswordListSettings"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control450(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 209260, 330, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for the private-list counterpart of the previous setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1004() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating new Private Password Lists, if there is a User Account Policy setting which copies settings from a Template, allow the user to override these settings:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 209590, 301, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same options and layout as OverrideNewSharedPasswordListSettings. The two lists differ only
    ''' in ID and in the field page code uses to read them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOverrideNewPrivatePasswordListSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.OverrideNewPrivatePasswordListSettings = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OverrideNewPrivatePasswordListSettings"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control450(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 209891, 331, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for AutoSelectLinkTemplate. Its br sits on the same line as the closing strong tag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1008() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating a new Password List, and copying settings from a Template, automatically select the option to link the Password List to the Template:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 210222, 258, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the __BuildControl__control1092 options like HideInbuiltTemplates, but without
    ''' AutoPostBack, so page code sees a change to it only when the form is submitted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAutoSelectLinkTemplate() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AutoSelectLinkTemplate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AutoSelectLinkTemplate"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1092(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 210480, 299, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for AllowUnlinkingTemplate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1012() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating a new Password List, and the settings are being Linked to a Template, allow users to uncheck the option for linking it to the Template:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 210779, 260, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third list filled by __BuildControl__control1092. A change to that builder alters this
    ''' setting, AutoSelectLinkTemplate and HideInbuiltTemplates together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowUnlinkingTemplate() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AllowUnlinkingTemplate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowUnlinkingTemplate"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1092(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 211039, 300, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for CopyMoveForViewAccess. It ends right after a non-breaking space with no line
    ''' break, so the Image8 icon added next sits on the same line as the bold text.
    ''' __BuildControl__control1017 then breaks the line before the radio list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1016() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to copy/move/link passwords to Password Lists which they have View access to:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 211339, 175, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds Image8, an info icon whose ToolTip explains the setting; it renders as a title
    ''' attribute that browsers show on hover. The ~/ in ImageUrl is resolved against the
    ''' application root at render time. AbsMiddle aligns the icon with the middle of the text line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage8() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image8 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image8"
        __ctrl.ImageUrl = "~/images/comment.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "If you select No for this option, the users can only copy/move/link to Password Lists they have Modify or Admin rights to"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 211514, 222, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Line break between the info icon and the radio list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1017() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 211736, 57, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' CopyMoveForViewAccess uses the __BuildControl__control450 options. The next setting's label
    ''' says CopyMoveViewAllLists supersedes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCopyMoveForViewAccess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.CopyMoveForViewAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CopyMoveForViewAccess"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control450(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 211793, 314, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for CopyMoveViewAllLists, stating that it overrides the choice made just above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1021() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /> " & vbCrLf & vbCrLf & "                        <strong>When copying/moving/linking passwords between Password Lists, allow users to view all Password Lists, not just the ones they have access to (this will supersede the previous option above):</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 212107, 324, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Forwards to __BuildControl__control450 unchanged, so any list filled through it gets exactly
    ''' the items of the other lists that builder fills.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1022(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Me.__BuildControl__control450(__ctrl)
    End Sub

    ''' <summary>
    ''' Builds AllowViewPasswordListPermissions. Its items come from __BuildControl__control1062
    ''' rather than from the __BuildControl__control450 set used by the neighbouring lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowViewPasswordListPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AllowViewPasswordListPermissions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowViewPasswordListPermissions"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1062(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 219645, 340, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for AutoListAdminAccess. Per its text, the choice picks which Security Administrator
    ''' role gets admin rights on new shared lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1065() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />                                                " & vbCrLf & vbCrLf & "                        <strong>When new Shared Password Lists are created, grant Security Administrators with the selected role below admin rights to the Password List:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 219985, 299, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The opt-out item, with Value "0", the Text Do Not Provide Admin Access and a thumbs-down
    ''' icon. AutoListAdminAccess.SelectedValue reads "0" when this item is chosen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1067() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do Not Provide Admin Access"
        __ctrl.ImageUrl = "~/images/black-thumbs-down-16.png"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 220467, 135, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The "PL" item with the password-lists icon. Each call builds a new item, so the two combo
    ''' boxes that call this builder get separate objects with equal Text, Value and image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1069() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 220789, 127, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Orders the items of AutoListAdminAccess: "0" first, then the item from
    ''' __BuildControl__control644, then "PL". Putting the opt-out at index 0 places it at the top
    ''' of the dropdown.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1066(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control1067())
        __ctrl.Add(Me.__BuildControl__control644())
        __ctrl.Add(Me.__BuildControl__control1069())
    End Sub

    ''' <summary>
    ''' Builds the AutoListAdminAccess dropdown. ApplyStyleSheetSkin runs before Skin and Width are
    ''' set, so the Metro skin and the 225-pixel width written here win over theme values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAutoListAdminAccess() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.AutoListAdminAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AutoListAdminAccess"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Sets the style attribute through IAttributeAccessor, the same route a declared markup
        ' attribute takes. This adds 10px of space above the dropdown.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control1066(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 220284, 702, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for DeletedPasswordListAlert. The br after it drops the dropdown to the next line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1070() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>When a Password List is deleted, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 220986, 201, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The alert dropdown gets two items: the one from __BuildControl__control644 and "PL". It has
    ''' no "0" opt-out item as AutoListAdminAccess has, so index 0 holds the
    ''' __BuildControl__control644 item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1071(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control644())
        __ctrl.Add(Me.__BuildControl__control1069())
    End Sub

    ''' <summary>
    ''' Uses the same skin, width and top padding as AutoListAdminAccess, so the two dropdowns line
    ''' up. They differ in ID, field and item list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDeletedPasswordListAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.DeletedPasswordListAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DeletedPasswordListAlert"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control1071(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 221187, 544, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Last child of PasswordListOptionsPage: two br tags for bottom spacing, then the closing div
    ''' tag that ends the tab's content block.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1074() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 221731, 79, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Password List Options page view. Its ID must stay equal to the PageViewID of the
    ''' Password List Options tab in RadTabStrip1. Children are added as label-literal and input
    ''' pairs in display order. Moving a setting means moving both its literal call and its control
    ''' call; moving one of them alone leaves a label over the wrong input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordListOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordListOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListOptionsPage"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control807())
        __parser.AddParsedSubObject(Me.__BuildControlExportPrivatePasswordLists())
        __parser.AddParsedSubObject(Me.__BuildControl__control811())
        __parser.AddParsedSubObject(Me.__BuildControlExportSharedPasswordLists())
        __parser.AddParsedSubObject(Me.__BuildControl__control815())
        __parser.AddParsedSubObject(Me.__BuildControlCodePage())
        __parser.AddParsedSubObject(Me.__BuildControl__control959())
        __parser.AddParsedSubObject(Me.__BuildControlCreatePLParentAccess())
        __parser.AddParsedSubObject(Me.__BuildControl__control963())
        __parser.AddParsedSubObject(Me.__BuildControlModifyPermission())
        __parser.AddParsedSubObject(Me.__BuildControl__control968())
        __parser.AddParsedSubObject(Me.__BuildControlPLModifyDelete())
        __parser.AddParsedSubObject(Me.__BuildControl__control972())
        __parser.AddParsedSubObject(Me.__BuildControlEmptyRecycleAdmin())
        __parser.AddParsedSubObject(Me.__BuildControl__control976())
        __parser.AddParsedSubObject(Me.__BuildControlPreventSecAdminPLPermissions())
        ' From here the template settings follow, each as a label then an input, in the same order
        ' as their builders above.
        __parser.AddParsedSubObject(Me.__BuildControl__control980())
        __parser.AddParsedSubObject(Me.__BuildControlAddCreatorToTemplatePermissions())
        __parser.AddParsedSubObject(Me.__BuildControl__control984())
        __parser.AddParsedSubObject(Me.__BuildControlHideInbuiltTemplates())
        __parser.AddParsedSubObject(Me.__BuildControl__control988())
        __parser.AddParsedSubObject(Me.__BuildControlCopyTemplateFields())
        __parser.AddParsedSubObject(Me.__BuildControl__control992())
        __parser.AddParsedSubObject(Me.__BuildControlShowAllTemplates())
        __parser.AddParsedSubObject(Me.__BuildControl__control996())
        __parser.AddParsedSubObject(Me.__BuildControlAllowImageChangeLinkingTemplate())
        __parser.AddParsedSubObject(Me.__BuildControl__control1000())
        __parser.AddParsedSubObject(Me.__BuildControlOverrideNewSharedPasswordListSettings())
        __parser.AddParsedSubObject(Me.__BuildControl__control1004())
        __parser.AddParsedSubObject(Me.__BuildControlOverrideNewPrivatePasswordListSettings())
        __parser.AddParsedSubObject(Me.__BuildControl__control1008())
        __parser.AddParsedSubObject(Me.__BuildControlAutoSelectLinkTemplate())
        __parser.AddParsedSubObject(Me.__BuildControl__control1012())
        __parser.AddParsedSubObject(Me.__BuildControlAllowUnlinkingTemplate())
        ' The copy/move setting has three parts: the label, the Image8 info icon, and a line-break
        ' literal before CopyMoveForViewAccess.
        __parser.AddParsedSubObject(Me.__BuildControl__control1016())
        __parser.AddParsedSubObject(Me.__BuildControlImage8())
        __parser.AddParsedSubObject(Me.__BuildControl__control1017())
        __parser.AddParsedSubObject(Me.__BuildControlCopyMoveForViewAccess())
        __parser.AddParsedSubObject(Me.__BuildControl__control1021())
        __parser.AddParsedSubObject(Me.__BuildControlCopyMoveViewAllLists())
        __parser.AddParsedSubObject(Me.__BuildControl__control1025())
        __parser.AddParsedSubObject(Me.__BuildControlImage4())
        __parser.AddParsedSubObject(Me.__BuildControl__control1026())
        __parser.AddParsedSubObject(Me.__BuildControlRestrictUserSearchToCommonGroups())
        __parser.AddParsedSubObject(Me.__BuildControl__control1030())
        __parser.AddParsedSubObject(Me.__BuildControlAddPrivatePasswordList())
        __parser.AddParsedSubObject(Me.__BuildControl__control1034())
        __parser.AddParsedSubObject(Me.__BuildControlPrivatePasswordListTitle())
        __parser.AddParsedSubObject(Me.__BuildControl__control1035())
        __parser.AddParsedSubObject(Me.__BuildControlAddSharedPasswordList())
        __parser.AddParsedSubObject(Me.__BuildControl__control1039())
        __parser.AddParsedSubObject(Me.__BuildControlSharedPasswordListTitle())
        __parser.AddParsedSubObject(Me.__BuildControl__control1040())
        __parser.AddParsedSubObject(Me.__BuildControlShowAccountTypeLabel())
        __parser.AddParsedSubObject(Me.__BuildControl__control1044())
        __parser.AddParsedSubObject(Me.__BuildControlHideLastUpdatedColumn())
        __parser.AddParsedSubObject(Me.__BuildControl__control1048())
        __parser.AddParsedSubObject(Me.__BuildControlNewPasswordListPermissions())
        __parser.AddParsedSubObject(Me.__BuildControl__control1053())
        __parser.AddParsedSubObject(Me.__BuildControlNestedPasswordLists())
        __parser.AddParsedSubObject(Me.__BuildControl__control1057())
        __parser.AddParsedSubObject(Me.__BuildControlAllowMultiplePermissions())
        __parser.AddParsedSubObject(Me.__BuildControl__control1061())
        __parser.AddParsedSubObject(Me.__BuildControlAllowViewPasswordListPermissions())
        __parser.AddParsedSubObject(Me.__BuildControl__control1065())
        ' AutoListAdminAccess follows its label from __BuildControl__control1065, and
        ' DeletedPasswordListAlert follows the label from __BuildControl__control1070.
        __parser.AddParsedSubObject(Me.__BuildControlAutoListAdminAccess())
        __parser.AddParsedSubObject(Me.__BuildControl__control1070())
        __parser.AddParsedSubObject(Me.__BuildControlDeletedPasswordListAlert())
        __parser.AddParsedSubObject(Me.__BuildControl__control1074())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 182055, 39777, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text written between the Password List Options and Password Options page views. The two HTML
    ''' comments appear in the page source and have no visible effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1075() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 221832, 139, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the Password Options content with a 10px-padded div, an intro sentence and the label
    ''' for SyncLinkedPasswordDeleteStatus. The trailing non-breaking space keeps Image7 on the
    ''' label's line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1076() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for Password records in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Synchronize the 'Deleted' status of Linked Password records across all affected Password Lists:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 222032, 346, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Info icon for the deleted-status sync setting. Its tooltip adds that unlinking is excluded
    ''' and that deleting a whole list does not delete linked passwords in other lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image7"
        __ctrl.ImageUrl = "~/images/comment.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "This includes deleting and restoring password records, but excludes the option to unlink them. Deleting an entire Password List will not delete linked Passwords in other Password Lists as well."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 222378, 299, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Breaks the line after Image7, so the radio list starts below the label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1077() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 222677, 32, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third list filled by __BuildControl__control808, sharing options with
    ''' AddCreatorToTemplatePermissions and AllowImageChangeLinkingTemplate. It has no AutoPostBack.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSyncLinkedPasswordDeleteStatus() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SyncLinkedPasswordDeleteStatus = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyncLinkedPasswordDeleteStatus"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control808(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 222709, 316, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for EnableCompareScreen. ChrW(8216) and ChrW(8217) are the left and right single
    ''' quotation marks around the menu name; written as code points, they do not depend on the
    ''' source file's encoding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1081() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "      " & vbCrLf & "                        <strong>Enable the " & ChrW(8216) & "View & Compare History of Changes" & ChrW(8217) & " menu option for Password records for users who have the following permissions to the Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 223025, 269, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Permission-level items for EnableCompareScreen: View Access is "1", Modify Access is "5" and
    ''' Administrator Access is "10". The values are strings, so comparing or ordering by level
    ''' requires converting them first; compared as strings, "10" sorts before "5".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1083() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "1"
        __ctrl.Text = "View Access"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1084() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "5"
        __ctrl.Text = "Modify Access"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1085() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "10"
        __ctrl.Text = "Administrator Access"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the levels from View up to Administrator, so index 0 is View Access, 1 is Modify Access
    ''' and 2 is Administrator Access.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1082(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control1083())
        __ctrl.Add(Me.__BuildControl__control1084())
        __ctrl.Add(Me.__BuildControl__control1085())
    End Sub

    ''' <summary>
    ''' EnableCompareScreen is a CheckBoxList, so several permission levels can be ticked at once.
    ''' For example, View and Administrator can be ticked without Modify; the control itself does
    ''' not force a contiguous range. AutoPostBack sends each tick to the server immediately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEnableCompareScreen() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList = New Global.System.Web.UI.WebControls.CheckBoxList()
        Me.EnableCompareScreen = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EnableCompareScreen"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control1082(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 223294, 404, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for the three display choices built by __BuildControl__control1087.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1086() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On the " & ChrW(8216) & "View & Compare History of Changes" & ChrW(8217) & " screen for Password records:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 223698, 188, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Display choices for password fields on the compare screen: "1" shows the value, "2" masks it
    ''' and "3" hides the field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1088() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "1"
        __ctrl.Text = "Show the value of the password fields"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1089() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "2"
        __ctrl.Text = "Mask the value of the password fields"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1090() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "3"
        __ctrl.Text = "Hide the password fields altogether"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the three choices in value order, so index i holds Value i+1. For example, index 0 is
    ''' "1" (show) and index 2 is "3" (hide).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1087(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control1088())
        __ctrl.Add(Me.__BuildControl__control1089())
        __ctrl.Add(Me.__BuildControl__control1090())
    End Sub

    ''' <summary>
    ''' Closes, from inside out, a td, a tr, a table, a div, a fieldset and an outer div. It is the
    ''' last child of ProxyServerPage, so every tag it closes must have been opened by an earlier
    ''' literal in that view.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1194() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                                 " & vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        " & vbCrLf & "                        </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 251521, 316, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Proxy &amp; Syslog Servers page view under the ID named by that tab's PageViewID.
    ''' Children alternate literal and input. The syslog server, port, date format with its format
    ''' button and example, and SyslogUDP come first. Then come Image17, the proxy server, the user
    ''' name, and the password with VisibilityButton. XForwardedAddresses follows, and the closing
    ''' literal from __BuildControl__control1194 comes last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlProxyServerPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.ProxyServerPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ProxyServerPage"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control1179())
        __parser.AddParsedSubObject(Me.__BuildControlSyslogServer())
        __parser.AddParsedSubObject(Me.__BuildControl__control1180())
        __parser.AddParsedSubObject(Me.__BuildControlSyslogServerPort())
        __parser.AddParsedSubObject(Me.__BuildControl__control1181())
        __parser.AddParsedSubObject(Me.__BuildControlSyslogDateFormat())
        __parser.AddParsedSubObject(Me.__BuildControl__control1182())
        __parser.AddParsedSubObject(Me.__BuildControlSyslogFormatButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control1183())
        __parser.AddParsedSubObject(Me.__BuildControlSysLogDateExample())
        __parser.AddParsedSubObject(Me.__BuildControl__control1184())
        __parser.AddParsedSubObject(Me.__BuildControlSyslogUDP())
        __parser.AddParsedSubObject(Me.__BuildControl__control1188())
        __parser.AddParsedSubObject(Me.__BuildControlImage17())
        __parser.AddParsedSubObject(Me.__BuildControl__control1189())
        __parser.AddParsedSubObject(Me.__BuildControlProxyServer())
        __parser.AddParsedSubObject(Me.__BuildControl__control1190())
        __parser.AddParsedSubObject(Me.__BuildControlProxyUserName())
        __parser.AddParsedSubObject(Me.__BuildControl__control1191())
        __parser.AddParsedSubObject(Me.__BuildControlProxyPassword())
        __parser.AddParsedSubObject(Me.__BuildControl__control1192())
        __parser.AddParsedSubObject(Me.__BuildControlVisibilityButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control1193())
        __parser.AddParsedSubObject(Me.__BuildControlXForwardedAddresses())
        __parser.AddParsedSubObject(Me.__BuildControl__control1194())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 242527, 9332, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text written between the Proxy Server and Self Destruct Messages page views: HTML comments
    ''' marking the boundary, plus indentation, with nothing visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1195() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Proxy Server Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Self Destruct Messages Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 251859, 152, True})
        Return __ctrl
    End Function
End Class
End Namespace
