' Builds in code the control tree for part of the system settings admin page: the close of the
' Branding tab, the whole Check For Updates tab and the start of the Email Options tab. Each
' builder creates one control, applies the page's stylesheet skin, sets its ID and properties,
' stores it in the matching page field (BrandingPage, CheckForNewUpdates,
' FailedLoginThresholdCount and so on) so the inherited page code can read it, and returns it.
' Container builders call their child builders in markup order and add each result through
' IParserAccessor.AddParsedSubObject, so the call order is the rendering order. Item lists for
' combo boxes and radio lists are filled by helper Subs that receive the control's Items
' collection. The state shared between the methods is the page's control fields, plus the page
' itself, which is passed to every ApplyStyleSheetSkin call.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlBrandingPage
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBrandingPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        ' The page field is set before any child is built, so from this point on BrandingPage
        ' refers to this page view even while its children are still being added.
        Me.BrandingPage = __ctrl
        ' The stylesheet skin is applied before the ID and other properties are set, so any value
        ' set explicitly after this call overrides what the theme's skin supplied.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BrandingPage"
        Dim __ctrl474 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control474()
        ' The page view is treated as a parser target, and AddParsedSubObject adds each child as
        ' if it had been parsed from markup. Children therefore render in exactly the order of the
        ' calls below, with a literal control between each pair of server controls to carry the
        ' static HTML. Moving a pair of lines moves that control in the output.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl474)
        ' The control field names here, such as ShowBuilNoToAllUsers, stand as they are; each one
        ' is built by its own builder method and added at once, never stored for later.
        Dim __ctrlShowBuilNoToAllUsers As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowBuilNoToAllUsers()
        __parser.AddParsedSubObject(__ctrlShowBuilNoToAllUsers)
        Dim __ctrl478 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control478()
        __parser.AddParsedSubObject(__ctrl478)
        Dim __ctrlPageTitle As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPageTitle()
        __parser.AddParsedSubObject(__ctrlPageTitle)
        Dim __ctrl479 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control479()
        __parser.AddParsedSubObject(__ctrl479)
        Dim __ctrlHeaderColumnPadding As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHeaderColumnPadding()
        __parser.AddParsedSubObject(__ctrlHeaderColumnPadding)
        Dim __ctrl480 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control480()
        __parser.AddParsedSubObject(__ctrl480)
        Dim __ctrlTitleLabel As Global.System.Web.UI.WebControls.Label = Me.__BuildControlTitleLabel()
        __parser.AddParsedSubObject(__ctrlTitleLabel)
        Dim __ctrl482 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control482()
        __parser.AddParsedSubObject(__ctrl482)
        Dim __ctrlLogoBaseColorDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlLogoBaseColorDiv()
        __parser.AddParsedSubObject(__ctrlLogoBaseColorDiv)
        Dim __ctrl485 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control485()
        __parser.AddParsedSubObject(__ctrl485)
        Dim __ctrlRestoreLogoButton As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreLogoButton()
        __parser.AddParsedSubObject(__ctrlRestoreLogoButton)
        Dim __ctrl486 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control486()
        __parser.AddParsedSubObject(__ctrl486)
        Dim __ctrlAsyncUpload1 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload1()
        __parser.AddParsedSubObject(__ctrlAsyncUpload1)
        Dim __ctrl488 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control488()
        __parser.AddParsedSubObject(__ctrl488)
        Dim __ctrlDialogTitle As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlDialogTitle()
        __parser.AddParsedSubObject(__ctrlDialogTitle)
        Dim __ctrl489 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control489()
        __parser.AddParsedSubObject(__ctrl489)
        Dim __ctrlDialogLabel As Global.System.Web.UI.WebControls.Label = Me.__BuildControlDialogLabel()
        __parser.AddParsedSubObject(__ctrlDialogLabel)
        Dim __ctrl491 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control491()
        __parser.AddParsedSubObject(__ctrl491)
        Dim __ctrlDialogLogo As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlDialogLogo()
        __parser.AddParsedSubObject(__ctrlDialogLogo)
        Dim __ctrl492 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control492()
        __parser.AddParsedSubObject(__ctrl492)
        Dim __ctrlRestoreDialogLogoButton As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreDialogLogoButton()
        __parser.AddParsedSubObject(__ctrlRestoreDialogLogoButton)
        Dim __ctrl493 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control493()
        __parser.AddParsedSubObject(__ctrl493)
        Dim __ctrlAsyncUpload2 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload2()
        __parser.AddParsedSubObject(__ctrlAsyncUpload2)
        Dim __ctrl495 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control495()
        __parser.AddParsedSubObject(__ctrl495)
        Dim __ctrlMobileTitle As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlMobileTitle()
        __parser.AddParsedSubObject(__ctrlMobileTitle)
        Dim __ctrl496 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control496()
        __parser.AddParsedSubObject(__ctrl496)
        Dim __ctrlLabel4 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel4()
        __parser.AddParsedSubObject(__ctrlLabel4)
        Dim __ctrl498 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control498()
        __parser.AddParsedSubObject(__ctrl498)
        Dim __ctrlMobileLogo As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlMobileLogo()
        __parser.AddParsedSubObject(__ctrlMobileLogo)
        Dim __ctrl499 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control499()
        __parser.AddParsedSubObject(__ctrl499)
        Dim __ctrlRestoreMobileLogoButton As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreMobileLogoButton()
        __parser.AddParsedSubObject(__ctrlRestoreMobileLogoButton)
        Dim __ctrl500 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control500()
        __parser.AddParsedSubObject(__ctrl500)
        Dim __ctrlAsyncUpload3 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload3()
        __parser.AddParsedSubObject(__ctrlAsyncUpload3)
        Dim __ctrl502 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control502()
        __parser.AddParsedSubObject(__ctrl502)
        Dim __ctrlBaseColorPalettePanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlBaseColorPalettePanel()
        __parser.AddParsedSubObject(__ctrlBaseColorPalettePanel)
        Dim __ctrl527 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control527()
        __parser.AddParsedSubObject(__ctrl527)
        Dim __ctrlImage11 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage11()
        __parser.AddParsedSubObject(__ctrlImage11)
        Dim __ctrl528 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control528()
        __parser.AddParsedSubObject(__ctrl528)
        Dim __ctrlBackgroundColorPalettePanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlBackgroundColorPalettePanel()
        __parser.AddParsedSubObject(__ctrlBackgroundColorPalettePanel)
        Dim __ctrl553 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control553()
        __parser.AddParsedSubObject(__ctrl553)
        Dim __ctrlImage10 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage10()
        __parser.AddParsedSubObject(__ctrlImage10)
        Dim __ctrl554 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control554()
        __parser.AddParsedSubObject(__ctrl554)
        Dim __ctrlClearBackgroundButton As Global.Telerik.Web.UI.RadButton = Me.__BuildControlClearBackgroundButton()
        __parser.AddParsedSubObject(__ctrlClearBackgroundButton)
        Dim __ctrl555 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control555()
        __parser.AddParsedSubObject(__ctrl555)
        Dim __ctrlAsyncUpload4 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload4()
        __parser.AddParsedSubObject(__ctrlAsyncUpload4)
        Dim __ctrl557 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control557()
        __parser.AddParsedSubObject(__ctrl557)
        Dim __ctrlLoginScreenBackground As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlLoginScreenBackground()
        __parser.AddParsedSubObject(__ctrlLoginScreenBackground)
        Dim __ctrl558 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control558()
        __parser.AddParsedSubObject(__ctrl558)
        ' Every builder in this file that returns a Control records it through
        ' __PageInspector_SetTraceData before returning. The array holds the control, Nothing, two
        ' integers and a Boolean, and the Boolean is True only for literal controls.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120327, 19131, False})
        ' Callers get the fully populated page view; all of its children were already added above,
        ' so the caller only has to place it in its own parent.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control559
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control559() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal holds nothing but line breaks, spaces and two HTML comments marking where
        ' the Branding tab ends and the Check For Updates tab begins. It renders nothing visible
        ' and does not open or close any element.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Branding Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Check For Updates Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139458, 127, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control560
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control560() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal opens a padded div, shows the help text for the update check, and ends with
        ' the bold label "Check for new builds every:". The CheckForNewUpdates combo box added
        ' right after it sits under that label. The div opened here is closed only by the literal
        ' from __BuildControl__control570, so the two must stay paired.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    To check for new builds of Passwordstate, please select the appropriate options below, then click on the 'Save' button." & vbCrLf & "                    <br /><br />" & vbCrLf & "                    <strong>Note 1:</strong> If new builds are found, you will receive a new notification in the Notification Centre.<br />" & vbCrLf & "                    <strong>Note 2:</strong>  If you want to manually check for any new builds, you can do this on the Backups and Upgrades screen, by clicking on the 'Upgrade Now' button." & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Check for new builds every:</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139643, 720, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control562
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control562() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Combo box items get the stylesheet skin too, and the Text and Value set next override
        ' whatever the skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do not check for new builds"
        ' The item values are day counts kept as strings: "0" for no checking, then "7", "14" and
        ' "30". For example, picking "Every 14 Days" makes the combo box's selected value the
        ' string "14", so any code reading it has to convert it to a number.
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140540, 72, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control563
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control563() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The displayed text and the value must agree; "Every 7 Days" carries the value "7",
        ' matching the number in its text.
        __ctrl.Text = "Every 7 Days"
        __ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140642, 57, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control564
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control564() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' A 14-day interval follows the same text-and-value pattern as the 7-day item above.
        __ctrl.Text = "Every 14 Days"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140729, 59, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control565
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control565() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The 30-day item is the longest interval offered; no value above "30" is defined here.
        __ctrl.Text = "Every 30 Days"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140818, 59, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control561
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control561(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Items are added in ascending order of value (0, 7, 14, 30), so each item's index matches
        ' its place in the list shown to the user. None of the four items is marked Selected in
        ' these builders.
        Dim __item562 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control562()
        __ctrl.Add(__item562)
        Dim __item563 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control563()
        __ctrl.Add(__item563)
        Dim __item564 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control564()
        __ctrl.Add(__item564)
        Dim __item565 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control565()
        __ctrl.Add(__item565)
    End Sub

    '''<summary>
    '''__BuildControlCheckForNewUpdates
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckForNewUpdates() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        ' The field is set first so code elsewhere on the page can read the chosen interval
        ' through CheckForNewUpdates.
        Me.CheckForNewUpdates = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckForNewUpdates"
        ' The "Metro" skin is set after ApplyStyleSheetSkin, so it wins over any skin value that
        ' came from the theme.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The padding goes in as a raw style attribute through IAttributeAccessor, so it is
        ' written onto the rendered element just as given, instead of through a typed style
        ' property.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' The four interval items are added last, after the skin, width and style have been set on
        ' the combo box.
        Me.__BuildControl__control561(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140363, 592, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control566
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control566() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal puts space below the combo box and writes the label "Show new build alerts
        ' to:", followed by the ShowNewBuildsTo radio list.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Show new build alerts to:</strong>&nbsp;" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140955, 130, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control568
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control568() As Global.System.Web.UI.WebControls.ListItem
        ' ListItem is not a Control, so the item builders for the radio lists do not apply a skin
        ' or record trace data; they only set Value, Text and, where needed, Selected.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "0"
        ' Of the two audience items, only this one is pre-selected. Unless something changes the
        ' selection later, the list first renders with value "0" (all users) checked.
        __ctrl.Selected = True
        __ctrl.Text = "All Users of Passwordstate"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control569
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control569() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' Value "1" limits new-build alerts to security administrators, as opposed to "0" for
        ' every user; both values are strings.
        __ctrl.Value = "1"
        __ctrl.Text = "Only Security Administrators"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control567
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control567(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' The items are added in the order 0 and then 1, so in the horizontal list the "all users"
        ' option appears before the administrators-only option.
        Dim __item568 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control568()
        __ctrl.Add(__item568)
        Dim __item569 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control569()
        __ctrl.Add(__item569)
    End Sub

    '''<summary>
    '''__BuildControlShowNewBuildsTo
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowNewBuildsTo() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' Stored in ShowNewBuildsTo so the page can read the chosen audience value, "0" or "1".
        Me.ShowNewBuildsTo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowNewBuildsTo"
        ' With the horizontal layout, both options render side by side on one line, after the
        ' label literal.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control567(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141085, 330, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control570
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control570() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This closing literal adds spacing and then the closing div tag for the div opened by the
        ' intro literal of __BuildControl__control560.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                 </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141415, 79, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCheckUpdatesPage
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckUpdatesPage() As Global.Telerik.Web.UI.RadPageView
        ' The tab is assembled in a fixed sequence: intro literal (which opens the div), interval
        ' combo box, audience label literal, audience radio list, and a closing literal that ends
        ' the div. Leaving out or reordering the first or last literal would leave the div
        ' unbalanced in the rendered HTML.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        ' The field is set before the children are built, matching the pattern used for
        ' BrandingPage.
        Me.CheckUpdatesPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckUpdatesPage"
        Dim __ctrl560 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control560()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl560)
        Dim __ctrlCheckForNewUpdates As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCheckForNewUpdates()
        __parser.AddParsedSubObject(__ctrlCheckForNewUpdates)
        Dim __ctrl566 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control566()
        __parser.AddParsedSubObject(__ctrl566)
        Dim __ctrlShowNewBuildsTo As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowNewBuildsTo()
        __parser.AddParsedSubObject(__ctrlShowNewBuildsTo)
        Dim __ctrl570 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control570()
        __parser.AddParsedSubObject(__ctrl570)
        ' The page view is recorded for tracing only after all five children have been added.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139585, 1931, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control571
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control571() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Like the literal in __BuildControl__control559, this holds only whitespace and HTML
        ' comments, here marking the end of the Check For Updates tab and the start of the Email
        ' Options tab.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Check For Updates Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Email Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141516, 132, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control572
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control572() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal opens a padded div for the email options and writes the heading for the
        ' failed-login alert setting. The heading says the setting applies to both web site and
        ' mobile client sign-in attempts, and the FailedLoginAttemptsAlert radio list follows it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    <strong>Send email alerts to Security Administrators (who have User Accounts role) for Failed Login Attempts</strong>&nbsp;(Applies to Web Site and Mobile Client authentication attempts):<br />" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141706, 316, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control574
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control574() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' These Yes/No items use the strings "True" and "False" as values, so the selected value
        ' can be parsed directly as a Boolean. Neither item is marked Selected, so the list
        ' renders with no option checked until something sets the selection.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control575
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control575() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' "False" is the value for "No", the counterpart of the "True" item above.
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control573
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control573(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' "Yes" is added before "No", so it shows first in the horizontal list.
        Dim __item574 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control574()
        __ctrl.Add(__item574)
        Dim __item575 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control575()
        __ctrl.Add(__item575)
    End Sub

    '''<summary>
    '''__BuildControlFailedLoginAttemptsAlert
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginAttemptsAlert() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' Stored in FailedLoginAttemptsAlert so the page can read whether failed-login emails are
        ' turned on.
        Me.FailedLoginAttemptsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FailedLoginAttemptsAlert"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control573(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142022, 281, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control576
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control576() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal adds spacing and the heading for choosing which sender address is used for
        ' self-destruct messages and emailed permalinks. It is followed by the
        ' SendSelfDestructFromUser radio list.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>With the Self Destruct Message feature, and Emailing Permalinks, send these emails via the Email Address of</strong>:<br />" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142303, 234, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control578
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control578() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' "True" means the emails go out from the signed-in user's address, and "False" means they
        ' use the mailbox settings shown further down the page. Neither item is pre-selected.
        __ctrl.Value = "True"
        __ctrl.Text = "The user who is logged into Passwordstate"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control579
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control579() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "The mailbox account settings you see below on this page"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control577
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control577(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' The logged-in-user option is added before the mailbox option, so it appears first in the
        ' list.
        Dim __item578 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control578()
        __ctrl.Add(__item578)
        Dim __item579 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control579()
        __ctrl.Add(__item579)
    End Sub

    '''<summary>
    '''__BuildControlSendSelfDestructFromUser
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSendSelfDestructFromUser() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' Stored in SendSelfDestructFromUser so the page can read the "True"/"False" sender
        ' choice.
        Me.SendSelfDestructFromUser = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SendSelfDestructFromUser"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control577(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142537, 372, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control580
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control580() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal writes the heading for the failed-login threshold and opens a div with top
        ' padding. That div holds the count box, the joining text and the time box, and it is
        ' closed by the literal from __BuildControl__control582. The text states that a count of 0
        ' turns the threshold off, in which case every failed login sends an email, provided the
        ' alert setting above is Yes.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Only send Failed Login Attempt email alerts to Security Administrators if the following conditions are met - set Failed Login Count to 0 to disable</strong> (disabling this option means every failed login attempt will send an email if the setting above is set to Yes):<br />" & vbCrLf & "                    <div style=""padding-top: 10px;"">" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142909, 439, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlFailedLoginThresholdCount
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginThresholdCount() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.FailedLoginThresholdCount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FailedLoginThresholdCount"
        ' MaxLength 4 limits typing in the browser to four characters, so the largest all-digit
        ' entry is 9999. The box itself does not restrict input to digits.
        __ctrl.MaxLength = 4
        ' All three number boxes in this section are 30 pixels wide, enough for the four
        ' characters allowed.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143348, 100, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control581
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control581() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal sits between the count box and the time box so the row reads as one
        ' sentence. For example, entering 5 and 10 gives "5 Failed Login Attempts, in the past 10
        ' Minute(s)".
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Failed Login Attempts, in the past" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143448, 80, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlFailedLoginThresholdTime
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginThresholdTime() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Stored in FailedLoginThresholdTime; the text around it gives this value in minutes.
        Me.FailedLoginThresholdTime = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FailedLoginThresholdTime"
        ' The four-character cap allows up to 9999 minutes when the entry is all digits.
        __ctrl.MaxLength = 4
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143528, 99, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control582
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control582() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal finishes the threshold row with "Minute(s)" and closes the div opened in
        ' __BuildControl__control580. It then writes the heading for the excessive-events alert,
        ' which covers viewing, copying and exporting passwords by a single user, and opens a new
        ' padded div for that condition.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Minute(s)" & vbCrLf & "                    </div>" & vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                     <strong>Alert Security Administrators if there are an excessive number of events (from a single user) for Viewing, Copying or Exporting Passwords. Alert if the following condition is met:</strong><br />" & vbCrLf & "                    <div style=""padding-top: 10px;"">" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143627, 420, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlExcessiveEvents
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExcessiveEvents() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' Stored in ExcessiveEvents so the page can read the event count for the
        ' excessive-activity alert.
        Me.ExcessiveEvents = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExcessiveEvents"
        ' As with the failed-login boxes, input is capped at four characters, for example 9999 at
        ' most when all digits.
        __ctrl.MaxLength = 4
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144047, 90, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control583
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control583() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal continues the sentence after the ExcessiveEvents box. For example, an entry
        ' of 50 renders as "50 Events are detected within".
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Events are detected within" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144137, 72, True})
        Return __ctrl
    End Function

End Class
End Namespace
