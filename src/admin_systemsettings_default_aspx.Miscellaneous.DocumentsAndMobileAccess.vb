' Builds the controls for the last part of a system settings tab of miscellaneous options and the
' start of a mobile access tab, as one part of the page class. Each builder creates one control or
' list item, applies the page's style sheet skin, sets its properties, passes the result to
' __PageInspector_SetTraceData and returns it. List builders fill an item collection by calling
' the item builders in display order. __BuildControlMiscellaneousPage assembles the tab: it calls
' each field builder and adds the results, interleaved with literal HTML headings, to a
' RadPageView in render order. Builders for named fields also store the new instance in the page
' field of the same name, which is how the page's other code reads and sets the chosen values as
' strings such as "25", "True" or "19".
Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Marked as non-user code so debuggers step over it. This item is the eighth of the nine that
    ''' __BuildControl__control733 adds to MaxDocumentSize.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control741() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' The skin is applied before Text and Value are assigned, so the explicit assignments
        ' below take precedence over anything the skin sets.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25.0 MB"
        ' Only the Text carries the unit. Selecting "25.0 MB" yields a SelectedValue of "25", so
        ' code that reads this list gets a bare megabyte count, not bytes.
        __ctrl.Value = "25"
        ' Every builder here reports its finished control this way once all properties are set,
        ' with the control first and Nothing second in the array.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 173094, 53, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control742() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "50.0 MB"
        ' This is the ninth and final Add in __BuildControl__control733, so 50 MB is the bottom
        ' entry of the dropdown.
        __ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 173177, 53, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' The order of the Add calls is the display order, from __BuildControl__control734 first to
    ''' __BuildControl__control742 last. None of the items is marked as selected here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control733(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control734()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control735()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control736()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control737()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control738()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control739()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control740()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        ' The last two Adds supply the 25 MB and 50 MB entries, whose builders appear at the top
        ' of this class part.
        __ctrl8 = Me.__BuildControl__control741()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control742()
        __ctrl.Add(__ctrl9)
    End Sub

    ''' <summary>
    ''' Creates the document size dropdown that __BuildControlMiscellaneousPage places after
    ''' PurgeDiscoveryHistory.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMaxDocumentSize() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        ' The page field is pointed at this instance before it is configured, so MaxDocumentSize
        ' and the returned control are one object.
        Me.MaxDocumentSize = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaxDocumentSize"
        ' The Telerik skin name is set after ApplyStyleSheetSkin, so it overrides any Skin value
        ' supplied by the page's style sheet theme.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(225.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' IAttributeAccessor writes a raw style attribute into the rendered markup, adding 10px of
        ' space above the box. This is separate from the Width set just before it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' The items are added to this combobox's own Items collection before it is returned. The
        ' control is not yet in the page view; __BuildControlMiscellaneousPage adds it.
        Me.__BuildControl__control733(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 172340, 968, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' The heading for AllowedDocumentTypes. In __BuildControlMiscellaneousPage it is added right
    ''' after MaxDocumentSize, so it renders between the two controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control743() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The text asks for comma-separated extensions without dots, as in "docx,pdf,xlsx". Any
        ' code that reads AllowedDocumentTypes receives that raw string.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Restrict uploading of documents to the following extensions only (comma separate like docx,pdf,xlsx) :</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 173308, 213, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAllowedDocumentTypes() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.AllowedDocumentTypes = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowedDocumentTypes"
        ' MaxLength renders as a maxlength attribute, so the browser stops typing at 200
        ' characters. A list like "docx,pdf,xlsx" is 13 characters.
        __ctrl.MaxLength = 200
        __ctrl.Width = New System.Web.UI.WebControls.Unit(600.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 173521, 98, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' The heading for DisableGuidedTour, added after AllowedDocumentTypes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control744() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Disable the popup Guided Tour for new user accounts (this is still available under the Help menu):</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 173619, 246, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' ListItem is not a Control, so the item builders neither apply a skin nor call
    ''' __PageInspector_SetTraceData.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control746() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem

        ' "Yes" maps to "True". Because the list's name and heading concern disabling, a selected
        ' value of "True" means the guided tour is turned off for new accounts.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control747() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No; with the horizontal layout set by the caller, they render left to right in
    ''' that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control745(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control746()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control747()
        __ctrl.Add(__ctrl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDisableGuidedTour() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.DisableGuidedTour = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DisableGuidedTour"
        ' Horizontal repetition places the two radio buttons side by side instead of one per row.
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control745(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 173865, 274, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control748() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The heading for HideEmailsInPermalinks. It is phrased as who may see the addresses,
        ' while the values below record whether they are hidden.
        __ctrl = New System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                                          " & vbCrLf & "                    <strong>On the Permalink screens, allow the following types of user roles to see the list of email address stored in Passwordstate:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174139, 271, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control750() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem

        ' "All Users" maps to "False", meaning emails are not hidden. The value is the inverse of
        ' the heading's "allow to see" wording.
        __ctrl.Value = "False"
        __ctrl.Text = "All Users"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control751() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem

        ' "Just Security Administrators" maps to "True", meaning emails are hidden from everyone
        ' outside that role.
        __ctrl.Value = "True"
        __ctrl.Text = "Just Security Administrators"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control749(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control750()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control751()
        __ctrl.Add(__ctrl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHideEmailsInPermalinks() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        ' The field is set before configuration, matching the other named builders.
        Me.HideEmailsInPermalinks = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideEmailsInPermalinks"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control749(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174410, 311, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control752() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Closes the block that wraps this tab's content. It is the final child added to
        ' MiscellaneousPage, so moving it would leave later controls outside that block.
        __ctrl = New System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174721, 45, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the miscellaneous settings tab by calling each builder and adding its control to
    ''' the page view in the order it should render.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The page field refers to the page view before any children are added.
        Me.MiscellaneousPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MiscellaneousPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control676()
        ' AddParsedSubObject appends each child to the page view's Controls in call order, and
        ' that order is the render order. Each literal carries the heading for the control that
        ' follows it.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        ' These locals share the page fields' names. They hold the same instances the builders
        ' already stored in those fields and serve only to pass each control to
        ' AddParsedSubObject.
        Dim LocaleComboBox As Global.Telerik.Web.UI.RadComboBox
        LocaleComboBox = Me.__BuildControlLocaleComboBox()
        __parser.AddParsedSubObject(LocaleComboBox)
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control677()
        __parser.AddParsedSubObject(__ctrl2)
        Dim InactivityTimeout As System.Web.UI.WebControls.TextBox
        InactivityTimeout = Me.__BuildControlInactivityTimeout()
        __parser.AddParsedSubObject(InactivityTimeout)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control678()
        __parser.AddParsedSubObject(__ctrl3)
        Dim SiteURL As System.Web.UI.WebControls.TextBox
        SiteURL = Me.__BuildControlSiteURL()
        __parser.AddParsedSubObject(SiteURL)
        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control679()
        __parser.AddParsedSubObject(__ctrl4)
        Dim ForceSSL As System.Web.UI.WebControls.RadioButtonList
        ForceSSL = Me.__BuildControlForceSSL()
        __parser.AddParsedSubObject(ForceSSL)
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control683()
        __parser.AddParsedSubObject(__ctrl5)
        Dim ShowRecentActivityGridTo As System.Web.UI.WebControls.CheckBoxList
        ShowRecentActivityGridTo = Me.__BuildControlShowRecentActivityGridTo()
        __parser.AddParsedSubObject(ShowRecentActivityGridTo)
        Dim __ctrl6 As System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control690()
        __parser.AddParsedSubObject(__ctrl6)
        Dim NodeAnimationCount As System.Web.UI.WebControls.TextBox
        NodeAnimationCount = Me.__BuildControlNodeAnimationCount()
        __parser.AddParsedSubObject(NodeAnimationCount)
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control691()
        __parser.AddParsedSubObject(__ctrl7)
        Dim PasswordGenComplianceRetries As System.Web.UI.WebControls.TextBox
        PasswordGenComplianceRetries = Me.__BuildControlPasswordGenComplianceRetries()
        __parser.AddParsedSubObject(PasswordGenComplianceRetries)
        Dim __ctrl8 As System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control692()
        __parser.AddParsedSubObject(__ctrl8)
        Dim MaxReportSize As Telerik.Web.UI.RadComboBox
        MaxReportSize = Me.__BuildControlMaxReportSize()
        __parser.AddParsedSubObject(MaxReportSize)
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control706()
        __parser.AddParsedSubObject(__ctrl9)
        Dim Image1 As System.Web.UI.WebControls.Image
        Image1 = Me.__BuildControlImage1()
        __parser.AddParsedSubObject(Image1)
        Dim __ctrl10 As System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control707()
        __parser.AddParsedSubObject(__ctrl10)
        Dim UseRegExMatchingBadPasswords As System.Web.UI.WebControls.RadioButtonList
        UseRegExMatchingBadPasswords = Me.__BuildControlUseRegExMatchingBadPasswords()
        __parser.AddParsedSubObject(UseRegExMatchingBadPasswords)
        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control711()
        __parser.AddParsedSubObject(__ctrl11)
        Dim SortNavTree As System.Web.UI.WebControls.RadioButtonList
        SortNavTree = Me.__BuildControlSortNavTree()
        __parser.AddParsedSubObject(SortNavTree)
        Dim __ctrl12 As System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control715()
        __parser.AddParsedSubObject(__ctrl12)
        Dim ShowIconForURLFields As System.Web.UI.WebControls.RadioButtonList
        ShowIconForURLFields = Me.__BuildControlShowIconForURLFields()
        __parser.AddParsedSubObject(ShowIconForURLFields)
        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control719()
        __parser.AddParsedSubObject(__ctrl13)
        ' AllowDocuments comes before the two document settings further down, MaxDocumentSize and
        ' AllowedDocumentTypes.
        Dim AllowDocuments As System.Web.UI.WebControls.RadioButtonList
        AllowDocuments = Me.__BuildControlAllowDocuments()
        __parser.AddParsedSubObject(AllowDocuments)
        Dim __ctrl14 As System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control723()
        __parser.AddParsedSubObject(__ctrl14)
        Dim HidePrivAccountPasswords As System.Web.UI.WebControls.RadioButtonList
        HidePrivAccountPasswords = Me.__BuildControlHidePrivAccountPasswords()
        __parser.AddParsedSubObject(HidePrivAccountPasswords)
        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control727()
        __parser.AddParsedSubObject(__ctrl15)
        Dim RestrictPrivAccountPerms As System.Web.UI.WebControls.RadioButtonList
        RestrictPrivAccountPerms = Me.__BuildControlRestrictPrivAccountPerms()
        __parser.AddParsedSubObject(RestrictPrivAccountPerms)
        Dim __ctrl16 As System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control731()
        __parser.AddParsedSubObject(__ctrl16)
        Dim PurgeDiscoveryHistory As System.Web.UI.WebControls.TextBox
        PurgeDiscoveryHistory = Me.__BuildControlPurgeDiscoveryHistory()
        __parser.AddParsedSubObject(PurgeDiscoveryHistory)
        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control732()
        __parser.AddParsedSubObject(__ctrl17)
        ' The sequence MaxDocumentSize, __ctrl18's heading, then AllowedDocumentTypes is what
        ' places each heading above the right control. Moving a builder call without its following
        ' literal would misalign the headings.
        Dim MaxDocumentSize As Telerik.Web.UI.RadComboBox
        MaxDocumentSize = Me.__BuildControlMaxDocumentSize()
        __parser.AddParsedSubObject(MaxDocumentSize)
        Dim __ctrl18 As System.Web.UI.LiteralControl
        __ctrl18 = Me.__BuildControl__control743()
        __parser.AddParsedSubObject(__ctrl18)
        Dim AllowedDocumentTypes As System.Web.UI.WebControls.TextBox
        AllowedDocumentTypes = Me.__BuildControlAllowedDocumentTypes()
        __parser.AddParsedSubObject(AllowedDocumentTypes)
        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control744()
        __parser.AddParsedSubObject(__ctrl19)
        Dim DisableGuidedTour As System.Web.UI.WebControls.RadioButtonList
        DisableGuidedTour = Me.__BuildControlDisableGuidedTour()
        __parser.AddParsedSubObject(DisableGuidedTour)
        Dim __ctrl20 As System.Web.UI.LiteralControl
        __ctrl20 = Me.__BuildControl__control748()
        __parser.AddParsedSubObject(__ctrl20)
        Dim HideEmailsInPermalinks As System.Web.UI.WebControls.RadioButtonList
        HideEmailsInPermalinks = Me.__BuildControlHideEmailsInPermalinks()
        __parser.AddParsedSubObject(HideEmailsInPermalinks)
        ' The closing literal must remain the last child so the tab's markup stays balanced.
        Dim __ctrl21 As System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control752()
        __parser.AddParsedSubObject(__ctrl21)
        ' Called only after all children are added, so the page view passed here already holds its
        ' full content.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 163249, 11539, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control753() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' HTML comments marking the boundary between the two tabs. They are sent to the browser
        ' but not displayed.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174788, 152, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control754() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Opens a 10px padded block for the mobile access tab. A later literal must close it, and
        ' edits to either literal must keep the tags balanced.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    Please specify appropriate settings for Mobile Access to Passwordstate." & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                                       " & vbCrLf & "                    <strong>Allow Mobile clients to access Passwordstate:</strong>&nbsp;(Permissions needs to be set at the Password List level if this option is enabled)" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 174998, 446, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes/No items for MobileAccessEnabled, with "True" meaning mobile clients are allowed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control756() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control757() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control755(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control756()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control757()
        __ctrl.Add(__ctrl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMobileAccessEnabled() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        ' The page field is set first, as in the other named builders.
        Me.MobileAccessEnabled = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileAccessEnabled"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The onclick attribute is rendered on the list's container element, so a click anywhere
        ' in the list, on either radio button, calls the client function mobileAccessClicked. That
        ' function must exist in the page's script.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "mobileAccessClicked();")
        Me.__BuildControl__control755(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 175444, 309, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control758() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The heading for MobileAccessPermissionsDefault, describing the default applied when
        ' permissions are added to password lists.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When adding new permissions to Password Lists, enabled Mobile Access by default:</strong>&nbsp;(Permissions can also be changed in bulk on the page Administration -> Passwordstate Administration -> Password Lists)<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 175753, 313, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control760() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "Yes"

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control761() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "No"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds "True"/Yes then "False"/No, the same pairing and order as the other Yes/No lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control759(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control760()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control761()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Unlike MobileAccessEnabled, no onclick attribute is set here, so changing this choice runs
    ''' no client script.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMobileAccessPermissionsDefault() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.MobileAccessPermissionsDefault = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileAccessPermissionsDefault"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control759(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176066, 287, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' The heading for the authentication method dropdown whose items are built below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control762() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Use the following authentication method for the Mobile Client:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176353, 167, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Authentication method items. Each Value is a numeric code as a string, and the list position
    ''' does not define it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control764() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Mobile Pin Number"
        ' "Mobile Pin Number" has code "0", so a SelectedValue of "0" selects this method, not the
        ' first position.
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176747, 62, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control765() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Active Directory Authentication"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176839, 76, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control766() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Forms Account Authentication"
        ' This item has code "19" although the items around it use 1 and 2. Code must match on the
        ' value string: a list index of 2 would give the wrong code.
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176945, 74, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control767() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Temporary Pin Code"
        ' "Email Temporary Pin Code" has code "2" but follows the "19" item, so display order and
        ' code order differ here.
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177049, 69, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control768() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AuthAnvil Authentication"
        ' Code "3". The items from here on use consecutive codes in display order.
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177148, 69, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control769() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Google Authenticator"
        __ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177247, 65, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control770() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Duo Authentication"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177342, 63, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control771() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SafeNet Authentication"
        ' Code "6" is the highest of the consecutive codes. A new method needs a code that does
        ' not clash with these or with "19".
        __ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177435, 67, False})

        Return __ctrl
    End Function

End Class
End Namespace
