' Builds part of the system settings page's control tree: the end of the mobile access settings
' tab, the start of the password list options tab, and the first items of the import and export
' code page list. Each builder creates one control or list item and stores it in the matching page
' field where there is one. It then applies the theme skin, sets properties and passes the result
' to the page's trace hook before returning it. The mobile access page view calls its child
' builders one after another and adds each result to itself, so the call order fixes the rendered
' layout. Helper subs fill each radio list's item collection, adding Yes before No.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Literal markup placed between the mobile timeout box and the brute-force box. It adds
    ''' vertical spacing and the bold label for the lockout count entered in the box that follows.
    ''' The text goes to the browser unchanged, so any HTML edit here appears directly in the tab.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control804() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                   " & vbCrLf & "                    <strong>Protect against brute force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>&nbsp;<br />" & vbCrLf & "                    ")
        ' The trace array pairs this literal with fixed values and a flag for the page's trace
        ' hook; every builder here that returns a control or combo item ends with the same
        ' pattern.
        Dim traceData As Object() = New Object() {literal, Nothing, 181421, 285, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates the text box for the failed-login count. It stores the box in the
    ''' MobileBrutForceAttempts field before any other setup, so code reading that field gets this
    ''' same instance. The ID set below uses the same spelling as the field.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileBrutForceAttempts() As TextBox
        Dim textBox As New TextBox()
        MobileBrutForceAttempts = textBox
        ' The skin is applied before the properties are set, so the ID, MaxLength and Width
        ' assigned next override any values that come from the theme's stylesheet skin. Every
        ' skinned builder here keeps this order.
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MobileBrutForceAttempts"
        ' MaxLength is rendered as the input's maxlength attribute, a browser-side limit of 100
        ' characters. Nothing in this builder restricts the entry to digits.
        textBox.MaxLength = 100
        textBox.Width = New Unit(170.0, UnitType.Pixel)
        Dim traceData As Object() = New Object() {textBox, Nothing, 181706, 101, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Last literal of the mobile access tab. It is spacing followed by a closing div tag, so it
    ''' has to stay the final child added to the page view or the tab's markup nesting shifts.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control805() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Dim traceData As Object() = New Object() {literal, Nothing, 181807, 82, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the mobile access tab as a Telerik RadPageView. Each child builder is called and
    ''' its result is added to the view at once. Children render in the order they are added, not
    ''' the order of the Dim lines. The visible sequence is intro, access enabled, permissions,
    ''' authentication option, theme, PIN code length, timeout, brute-force attempts, then the
    ''' closing markup.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileAccessPage() As RadPageView
        Dim pageView As New RadPageView()
        ' The page field is set before any child is built, so MobileAccessPage refers to this view
        ' even while its children are still being added.
        MobileAccessPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "MobileAccessPage"
        ' The intro literal is built before the parser reference exists but added first, which
        ' keeps it at the top of the tab.
        Dim introLiteral As LiteralControl = __BuildControl__control754()
        Dim pinCodeLengthCombo As RadComboBox
        Dim afterPinCodeLiteral As LiteralControl
        Dim timeoutBox As TextBox
        Dim afterTimeoutLiteral As LiteralControl
        Dim bruteForceBox As TextBox
        Dim closingLiteral As LiteralControl
        Dim accessEnabledList As RadioButtonList
        Dim afterEnabledLiteral As LiteralControl
        Dim permissionsList As RadioButtonList
        Dim afterPermissionsLiteral As LiteralControl
        Dim authenticationCombo As RadComboBox
        Dim afterAuthenticationLiteral As LiteralControl
        Dim themeCombo As RadComboBox
        Dim afterThemeLiteral As LiteralControl
        ' AddParsedSubObject is a member of IParserAccessor, which controls implement explicitly,
        ' so children are added through this interface reference to the same view.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        accessEnabledList = __BuildControlMobileAccessEnabled()
        parser.AddParsedSubObject(accessEnabledList)
        afterEnabledLiteral = __BuildControl__control758()
        parser.AddParsedSubObject(afterEnabledLiteral)
        permissionsList = __BuildControlMobileAccessPermissionsDefault()
        parser.AddParsedSubObject(permissionsList)
        afterPermissionsLiteral = __BuildControl__control762()
        parser.AddParsedSubObject(afterPermissionsLiteral)
        authenticationCombo = __BuildControlMobileAuthenticationOption()
        parser.AddParsedSubObject(authenticationCombo)
        afterAuthenticationLiteral = __BuildControl__control787()
        parser.AddParsedSubObject(afterAuthenticationLiteral)
        themeCombo = __BuildControlMobileTheme()
        parser.AddParsedSubObject(themeCombo)
        afterThemeLiteral = __BuildControl__control794()
        parser.AddParsedSubObject(afterThemeLiteral)
        ' The PIN code length combo comes after the theme combo and before the timeout box. Moving
        ' this pair of calls moves the combo and its trailing literal together on the page.
        pinCodeLengthCombo = __BuildControlMobileAccessPinCodeLength()
        parser.AddParsedSubObject(pinCodeLengthCombo)
        afterPinCodeLiteral = __BuildControl__control803()
        parser.AddParsedSubObject(afterPinCodeLiteral)
        timeoutBox = __BuildControlMobileTimeout()
        parser.AddParsedSubObject(timeoutBox)
        afterTimeoutLiteral = __BuildControl__control804()
        parser.AddParsedSubObject(afterTimeoutLiteral)
        ' The brute-force box follows the timeout literal, whose text serves as its label, and
        ' precedes the closing literal. These three additions must stay adjacent and in this order
        ' for the label and the closing div to line up.
        bruteForceBox = __BuildControlMobileBrutForceAttempts()
        parser.AddParsedSubObject(bruteForceBox)
        closingLiteral = __BuildControl__control805()
        parser.AddParsedSubObject(closingLiteral)
        ' The view's own trace entry is recorded only after all children have been added.
        Dim traceData As Object() = New Object() {pageView, Nothing, 174940, 6971, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return pageView
    End Function

    ''' <summary>
    ''' Markup between the two tabs. It holds only HTML comments marking the end of the mobile tab
    ''' and the start of the password list tab; browsers receive these but do not display them.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control806() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                ")
        Dim traceData As Object() = New Object() {literal, Nothing, 181911, 144, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Opening markup of the password list tab: a div with 10px padding, an introductory sentence,
    ''' and the bold label for the private list export choice that follows.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control807() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for how Password Lists are used in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to export passwords from their Private Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object() {literal, Nothing, 182120, 354, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Yes item for private list export. It is marked Selected, so the list starts with Yes chosen
    ''' as built. The values are the strings "True" and "False", which Boolean.Parse accepts.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control809() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No item for the private list. It carries no Selected flag, so Yes stays the only initial
    ''' choice.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control810() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the private export list with Yes at index 0 and No at index 1. With horizontal layout,
    ''' Yes appears to the left of No.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control808(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control809()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control810()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the private list export radio list and stores it in ExportPrivatePasswordLists before
    ''' skinning it. The two items come from the helper sub, and horizontal repeat direction places
    ''' them side by side.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlExportPrivatePasswordLists() As RadioButtonList
        Dim list As New RadioButtonList()
        ExportPrivatePasswordLists = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ExportPrivatePasswordLists"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control808(list.Items)
        Dim traceData As Object() = New Object() {list, Nothing, 182474, 311, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Label markup between the private and shared export lists: spacing, then the bold question
    ''' about exports from shared lists.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control811() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow Password List Administrators to export passwords from Shared Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object() {literal, Nothing, 182785, 199, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Unlike the private list's Yes item, this Yes is not marked Selected, and neither is its No
    ''' item. The shared export list therefore starts with no choice made, and SelectedIndex is -1
    ''' until a selection is set or posted back.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control813() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control814() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Same Yes-then-No fill as the private list helper, but it uses the unselected item pair.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control812(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control813()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control814()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Shared export radio list, laid out and filled like the private one. It differs only in
    ''' having no default selection among its items.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlExportSharedPasswordLists() As RadioButtonList
        Dim list As New RadioButtonList()
        ExportSharedPasswordLists = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ExportSharedPasswordLists"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' Items are added after the ID and layout are set. The list is returned with exactly two
        ' entries.
        __BuildControl__control812(list.Items)
        Dim traceData As Object() = New Object() {list, Nothing, 182984, 294, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Heading for the code page combo used when importing and exporting data, with a line break so
    ''' the combo sits on its own line.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control815() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object() {literal, Nothing, 183278, 212, True}
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' First combo item. Its value is "0" rather than an encoding name and it has no tooltip, so it
    ''' is the one entry here whose value differs in form from all the others.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control817() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Web Server Default Code Page"
        item.Value = "0"
        Dim traceData As Object() = New Object() {item, Nothing, 183683, 77, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control818() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (864)"
        item.Value = "IBM864"
        item.ToolTip = "CodePage = IBM864"
        Dim traceData As Object() = New Object() {item, Nothing, 183794, 90, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control819() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ASMO 708)"
        item.Value = "ASMO-708"
        item.ToolTip = "CodePage = ASMO-708"
        Dim traceData As Object() = New Object() {item, Nothing, 183918, 99, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control820() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (DOS)"
        item.Value = "DOS-720"
        item.ToolTip = "CodePage = DOS-720"
        Dim traceData As Object() = New Object() {item, Nothing, 184051, 92, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control821() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ISO)"
        item.Value = "iso-8859-6"
        item.ToolTip = "CodePage = iso-8859-6"
        Dim traceData As Object() = New Object() {item, Nothing, 184177, 98, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control822() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Mac)"
        item.Value = "x-mac-arabic"
        item.ToolTip = "CodePage = x-mac-arabic"
        Dim traceData As Object() = New Object() {item, Nothing, 184309, 102, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control823() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Windows)"
        item.Value = "windows-1256"
        item.ToolTip = "CodePage = windows-1256"
        Dim traceData As Object() = New Object() {item, Nothing, 184445, 106, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control824() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (DOS)"
        item.Value = "ibm775"
        item.ToolTip = "CodePage = ibm775"
        Dim traceData As Object() = New Object() {item, Nothing, 184585, 90, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control825() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (ISO)"
        item.Value = "iso-8859-4"
        item.ToolTip = "CodePage = iso-8859-4"
        Dim traceData As Object() = New Object() {item, Nothing, 184709, 98, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control826() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (Windows)"
        item.Value = "windows-1257"
        item.ToolTip = "CodePage = windows-1257"
        Dim traceData As Object() = New Object() {item, Nothing, 184841, 106, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control827() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (DOS)"
        item.Value = "ibm852"
        item.ToolTip = "CodePage = ibm852"
        Dim traceData As Object() = New Object() {item, Nothing, 184981, 100, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control828() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (ISO)"
        item.Value = "iso-8859-2"
        item.ToolTip = "CodePage = iso-8859-2"
        Dim traceData As Object() = New Object() {item, Nothing, 185115, 108, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control829() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Mac)"
        item.Value = "x-mac-ce"
        item.ToolTip = "CodePage = x-mac-ce"
        Dim traceData As Object() = New Object() {item, Nothing, 185257, 104, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control830() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Windows)"
        item.Value = "windows-1250"
        item.ToolTip = "CodePage = windows-1250"
        Dim traceData As Object() = New Object() {item, Nothing, 185395, 116, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control831() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (EUC)"
        item.Value = "EUC-CN"
        item.ToolTip = "CodePage = EUC-CN"
        Dim traceData As Object() = New Object() {item, Nothing, 185545, 102, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control832() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB18030)"
        item.Value = "GB18030"
        item.ToolTip = "CodePage = GB18030"
        Dim traceData As Object() = New Object() {item, Nothing, 185681, 108, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control833() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312)"
        item.Value = "gb2312"
        item.ToolTip = "CodePage = gb2312"
        Dim traceData As Object() = New Object() {item, Nothing, 185823, 105, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control834() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312-80)"
        item.Value = "x-cp20936"
        item.ToolTip = "CodePage = x-cp20936"
        Dim traceData As Object() = New Object() {item, Nothing, 185962, 114, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control835() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (HZ)"
        item.Value = "hz-gb-2312"
        item.ToolTip = "CodePage = hz-gb-2312"
        Dim traceData As Object() = New Object() {item, Nothing, 186110, 109, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control836() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (ISO-2022)"
        item.Value = "x-cp50227"
        item.ToolTip = "CodePage = x-cp50227"
        Dim traceData As Object() = New Object() {item, Nothing, 186253, 113, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control837() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (Mac)"
        item.Value = "x-mac-chinesesimp"
        item.ToolTip = "CodePage = x-mac-chinesesimp"
        Dim traceData As Object() = New Object() {item, Nothing, 186400, 124, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control838() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Big5)"
        item.Value = "big5"
        item.ToolTip = "CodePage = big5"
        Dim traceData As Object() = New Object() {item, Nothing, 186558, 100, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control839() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (CNS)"
        item.Value = "x-Chinese-CNS"
        item.ToolTip = "CodePage = x-Chinese-CNS"
        Dim traceData As Object() = New Object() {item, Nothing, 186692, 117, False}
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

End Class
End Namespace
