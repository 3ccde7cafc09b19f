' Builds the Usage Tracking and User Acceptance Policy tab views, then assembles the multi-page
' container that holds every settings tab view, and creates the Save and Save & Close links and
' the required-field validators that follow it. Each builder creates one control, stores it in its
' page field, applies the stylesheet skin, sets properties, appends children in render order
' through IParserAccessor, and returns it. __BuildControlRadMultiPage1 calls each page-view
' builder once, with literal spacers between them, so its call order fixes each view's position.
' The validators find their targets by ID string, so those IDs must match controls elsewhere in
' the class.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''Control __BuildControl__control1248.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1248() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace that follows the UsageTrackingDIV inside the Usage Tracking page view.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264806, 18, True})
        Return __ctrl
    End Function

    '''<summary>
    '''UsageTrackingPage control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUsageTrackingPage() As Global.Telerik.Web.UI.RadPageView
        ' Assembles the Usage Tracking page view from an intro literal, the UsageTrackingDIV
        ' container and a trailing spacer. AddParsedSubObject appends, so the calls below fix the
        ' rendered order.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The field is set before any children are built, so other members of the class hold the
        ' same page view that is added to RadMultiPage1.
        Me.UsageTrackingPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UsageTrackingPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim ctrl_literal1239 As Global.System.Web.UI.LiteralControl
        ctrl_literal1239 = Me.__BuildControl__control1239()
        __parser.AddParsedSubObject(ctrl_literal1239)

        Dim ctrl_html As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl_html = Me.__BuildControlUsageTrackingDIV()
        __parser.AddParsedSubObject(ctrl_html)

        Dim ctrl_literal1248 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1248
        __parser.AddParsedSubObject(ctrl_literal1248)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 263421, 1425, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1249.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1249() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Contains only HTML comments and whitespace. It sits between the Usage Tracking and User
        ' Acceptance Policy page views in RadMultiPage1.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Usage Tracking Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264846, 138, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1250.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1250() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens a padded div and a table whose first cell holds the policy option label and its
        ' required marker. The cell stays open so UAPComboBox renders inside it.
        ' __BuildControl__control1255 closes the cell, row and table, and
        ' __BuildControl__control1258 closes the div.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    User Acceptance Policies can be applied globally to all Users of Passwordstate. Please specify appropriate options below:" & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                    <table cellpadding=""0"" cellspacing = ""0"" border = ""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 350px;"">" & vbCrLf & "                        User Acceptance Policy Option<span class=""requiredField"">*</span>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265033, 528, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1252.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1252() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text is what the user sees, while Value is the string read back. Choosing this item
        ' makes SelectedValue return "No Policy", so code that compares the selection must use the
        ' Value string, not the Text.
        __ctrl.Text = "No Policy Required"
        __ctrl.Value = "No Policy"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265704, 71, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1253.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1253() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        ' Same split as the other items: the visible text is long, but a selection of this item
        ' reads back as "Mandatory".
        __ctrl.Text = "Yes - Mandatory for Each New Session"
        __ctrl.Value = "Mandatory"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265805, 89, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1254.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1254() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        ' Selecting this item reads back as "Acceptance". Keep this Value distinct from the other
        ' two so a selection can always be told apart.
        __ctrl.Text = "Yes - Acceptance Required"
        __ctrl.Value = "Acceptance"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265924, 79, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1251.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control1251(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        ' Adds the three items in display order: No Policy, Mandatory, Acceptance. Reordering
        ' these calls changes only the list order, not the Value strings that identify each
        ' choice.
        Dim ctrl_radComboBoxItem As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl_radComboBoxItem = Me.__BuildControl__control1252()
        __ctrl.Add(ctrl_radComboBoxItem)

        ctrl_radComboBoxItem = Me.__BuildControl__control1253()
        __ctrl.Add(ctrl_radComboBoxItem)

        ctrl_radComboBoxItem = Me.__BuildControl__control1254()
        __ctrl.Add(ctrl_radComboBoxItem)

    End Sub

    '''<summary>
    '''UAPComboBox control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUAPComboBox() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the policy option drop-down. The field assignment makes the selection readable by
        ' other members of the class after postback.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.UAPComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UAPComboBox"
        ' Skin selects a Telerik visual skin by name. This is separate from the ASP.NET stylesheet
        ' skin applied a few statements earlier.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(265, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ' Items go in only after the ID and skin are set, through the Items collection passed to
        ' __BuildControl__control1251.
        Me.__BuildControl__control1251(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265561, 524, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1255.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1255() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the option cell, its row and the table opened in __BuildControl__control1250,
        ' then adds the bold heading that the editor renders under.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>                   " & vbCrLf & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    <strong>User Acceptance Policy</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266085, 230, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1257.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1257() As Global.Telerik.Web.UI.EditorCssFile
        Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile

        ' The only stylesheet the editor gets. It is registered through
        ' __BuildControl__control1256 into the editor's CssFiles collection.
        __ctrl = New Global.Telerik.Web.UI.EditorCssFile

        ' The app-relative path starts with ~, so it is resolved against the application root and
        ' does not depend on the page's own folder.
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1256.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control1256(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)

        Dim ctrl_editorCssFile As Global.Telerik.Web.UI.EditorCssFile

        ctrl_editorCssFile = Me.__BuildControl__control1257()
        __ctrl.Add(ctrl_editorCssFile)

    End Sub

    '''<summary>
    '''RadEditor1 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        ' Builds the rich-text editor under the User Acceptance Policy heading. Sizing, toolbar
        ' source, edit modes, paste handling and content filters are all fixed here. The integer
        ' settings are cast straight into Telerik enum types, so a change means choosing the
        ' matching enum value, not any integer.
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor

        __ctrl = New Global.Telerik.Web.UI.RadEditor

        Me.RadEditor1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadEditor1"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ' A 100% width with a fixed 330-pixel height makes the editor stretch to the page view's
        ' width while keeping a constant height.
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(330, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineMode = CType(1, Global.Telerik.Web.UI.EditorNewLineModes)
        ' The toolbar is read from an XML file under App_Data, so the available toolbar tools
        ' change by editing that file, not this code.
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = CType(1, Global.Telerik.Web.UI.EditorToolbarMode)
        __ctrl.StripFormattingOnPaste = CType(512, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.EditModes = CType(5, Global.Telerik.Web.UI.EditModes)
        __ctrl.ContentFilters = CType(98947, Global.Telerik.Web.UI.EditorFilters)
        ' The inline style is set through IAttributeAccessor, so it goes into the control's
        ' attribute collection instead of a typed property. The margin separates the editor from
        ' the heading above it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")

        ' The stylesheet list is filled last, after every other editor property is set.
        Me.__BuildControl__control1256(__ctrl.CssFiles)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266315, 638, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1258.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1258() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the padded div opened by __BuildControl__control1250 and ends the page view's
        ' content.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266953, 46, True})
        Return __ctrl
    End Function

    '''<summary>
    '''UAPPage control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUAPPage() As Global.Telerik.Web.UI.RadPageView
        ' Appends the children in render order: the opening text with the table start, the combo
        ' box, the table end with the heading, the editor, and the closing div. The literals carry
        ' unbalanced tags, so moving any one of these calls breaks the nesting.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.UAPPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UAPPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim ctrl_literal1250 As Global.System.Web.UI.LiteralControl
        ctrl_literal1250 = Me.__BuildControl__control1250()
        __parser.AddParsedSubObject(ctrl_literal1250)

        Dim ctrl_radComboBox As Global.Telerik.Web.UI.RadComboBox
        ctrl_radComboBox = Me.__BuildControlUAPComboBox()
        __parser.AddParsedSubObject(ctrl_radComboBox)

        Dim ctrl_literal1255 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1255
        __parser.AddParsedSubObject(ctrl_literal1255)

        Dim ctrl_radEditor As Global.Telerik.Web.UI.RadEditor
        ctrl_radEditor = Me.__BuildControlRadEditor1()
        __parser.AddParsedSubObject(ctrl_radEditor)

        Dim ctrl_literal1258 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1258
        __parser.AddParsedSubObject(ctrl_literal1258)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264984, 2037, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1259.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1259() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' HTML comment and whitespace after the last page view, before RadMultiPage1 ends.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of User Acceptance Policy Tab -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267021, 74, True})
        Return __ctrl
    End Function

    '''<summary>
    '''RadMultiPage1 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        ' Builds the container for all settings page views. Each page-view builder is called once,
        ' alternating with a literal spacer, and the order of these calls sets each view's
        ' position in the container.
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage

        __ctrl = New Global.Telerik.Web.UI.RadMultiPage

        Me.RadMultiPage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"
        ' Index 0 shows the first page view added below, ActiveDirectoryOptionsPage, on the first
        ' render. Inserting a view ahead of it would change which view opens first.
        __ctrl.SelectedIndex = 0
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(1193, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim ctrl_literal72 As Global.System.Web.UI.LiteralControl
        ctrl_literal72 = Me.__BuildControl__control72()
        __parser.AddParsedSubObject(ctrl_literal72)

        Dim ctrl_radPageView As Global.Telerik.Web.UI.RadPageView
        ' Each view goes through the same local variable, which only carries one builder's result
        ' to AddParsedSubObject and holds no state between calls.
        ctrl_radPageView = Me.__BuildControlActiveDirectoryOptionsPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal175 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control175
        __parser.AddParsedSubObject(ctrl_literal175)

        ctrl_radPageView = Me.__BuildControlAllowedIPPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal207 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control207
        __parser.AddParsedSubObject(ctrl_literal207)

        ctrl_radPageView = Me.__BuildControlAPIKeyPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal254 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control254
        __parser.AddParsedSubObject(ctrl_literal254)

        ctrl_radPageView = Me.__BuildControlRadPageView1()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal301 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control301
        __parser.AddParsedSubObject(ctrl_literal301)

        ctrl_radPageView = Me.__BuildControlAuthenticationPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal473 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control473
        __parser.AddParsedSubObject(ctrl_literal473)

        ctrl_radPageView = Me.__BuildControlBrandingPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal559 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control559
        __parser.AddParsedSubObject(ctrl_literal559)

        ctrl_radPageView = Me.__BuildControlCheckUpdatesPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal571 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control571
        __parser.AddParsedSubObject(ctrl_literal571)

        ctrl_radPageView = Me.__BuildControlEmailOptionsPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal618 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control618
        __parser.AddParsedSubObject(ctrl_literal618)

        ctrl_radPageView = Me.__BuildControlFolderOptionsPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal640 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control640
        __parser.AddParsedSubObject(ctrl_literal640)

        ctrl_radPageView = Me.__BuildControlHighAvailabilityPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal647 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control647
        __parser.AddParsedSubObject(ctrl_literal647)

        ctrl_radPageView = Me.__BuildControlHostsPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal675 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control675
        __parser.AddParsedSubObject(ctrl_literal675)

        ctrl_radPageView = Me.__BuildControlMiscellaneousPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal753 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control753
        __parser.AddParsedSubObject(ctrl_literal753)

        ctrl_radPageView = Me.__BuildControlMobileAccessPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal806 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control806
        __parser.AddParsedSubObject(ctrl_literal806)

        ctrl_radPageView = Me.__BuildControlPasswordListOptionsPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal1075 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1075
        __parser.AddParsedSubObject(ctrl_literal1075)

        ctrl_radPageView = Me.__BuildControlPasswordOptionsPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal1161 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1161
        __parser.AddParsedSubObject(ctrl_literal1161)

        ctrl_radPageView = Me.__BuildControlPasswordResetPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal1178 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1178
        __parser.AddParsedSubObject(ctrl_literal1178)

        ctrl_radPageView = Me.__BuildControlProxyServerPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal1195 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1195
        __parser.AddParsedSubObject(ctrl_literal1195)

        ' Counting from zero, this view is at index 17, after the 17 views added above.
        ' UsageTrackingPage follows at 18 and UAPPage at 19, the last of the twenty views. Adding
        ' or removing a view above shifts these numbers.
        ctrl_radPageView = Me.__BuildControlSelfDestructPageView()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal1238 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1238
        __parser.AddParsedSubObject(ctrl_literal1238)

        ctrl_radPageView = Me.__BuildControlUsageTrackingPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal1249 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1249
        __parser.AddParsedSubObject(ctrl_literal1249)

        ctrl_radPageView = Me.__BuildControlUAPPage()
        __parser.AddParsedSubObject(ctrl_radPageView)

        Dim ctrl_literal1259 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1259
        __parser.AddParsedSubObject(ctrl_literal1259)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33046, 234072, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1260.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1260() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens a 1195px wrapper and a right-floated div, so the Save and Save & Close links line
        ' up at the right edge below the tabs. __BuildControl__control1264 closes both divs.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "        <div style=""width: 1195px; padding-top: 10px;"">" & vbCrLf & "        <div style=""float:right;"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267118, 107, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1261.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1261() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267356, 4, True})
        Return __ctrl
    End Function

    '''<summary>
    '''SaveButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the Save link. Its caption comes from the literal in __BuildControl__control1261.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.SaveButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveButton"
        __ctrl.CssClass = "stLink2"
        ' With validation off, the required-field validators below do not run for this link on
        ' either the client or the server.
        __ctrl.CausesValidation = False
        ' checkPageValid decides on the client instead. If it returns false, the postback is
        ' cancelled.
        __ctrl.OnClientClick = "return checkPageValid()"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim ctrl_literal1261 As Global.System.Web.UI.LiteralControl
        ctrl_literal1261 = Me.__BuildControl__control1261()
        __parser.AddParsedSubObject(ctrl_literal1261)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267225, 152, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1262.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1262() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267377, 10, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1263.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1263() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Save & Close")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267498, 12, True})
        Return __ctrl
    End Function

    '''<summary>
    '''SaveCloseButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveCloseButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ' This link does not set CausesValidation, so it keeps the default of True. Unlike
        ' SaveButton, a click also runs the enabled validators, first in the browser after
        ' checkPageValid allows it, then again on the server.
        Me.SaveCloseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveCloseButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.OnClientClick = "return checkPageValid()"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim ctrl_literal1263 As Global.System.Web.UI.LiteralControl
        ctrl_literal1263 = Me.__BuildControl__control1263()
        __parser.AddParsedSubObject(ctrl_literal1263)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267387, 140, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1264.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1264() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the float div and the wrapper opened by __BuildControl__control1260, then adds
        ' spacing before the validators.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        <br /><br />" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267527, 64, True})
        Return __ctrl
    End Function

    '''<summary>
    '''RequiredFieldValidator3 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator3() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ' Requires a value in the control with ID InactivityTimeout. That ID must resolve within
        ' the same naming container, or validation throws when the validator looks up its target.
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator3"
        __ctrl.ControlToValidate = "InactivityTimeout"
        ' With no inline display, the validator renders no text of its own. Its ErrorMessage
        ' appears only where a ValidationSummary collects it.
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Inactivity Time Out is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267591, 209, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1265.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1265() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267800, 10, True})
        Return __ctrl
    End Function

    '''<summary>
    '''RequiredFieldValidator1 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        ' Same pattern for the RemoteInactivityTimeout control. Only SaveCloseButton triggers it,
        ' since SaveButton skips validation.
        Me.RequiredFieldValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator1"
        __ctrl.ControlToValidate = "RemoteInactivityTimeout"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Inactivity Time Out for Allowed IP Ranges is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267810, 237, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1266.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1266() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268047, 10, True})
        Return __ctrl
    End Function

    '''<summary>
    '''RequiredFieldValidator6 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator6() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        ' Requires a value in AutoClearClipboard, with the same hidden display as the other
        ' validators.
        Me.RequiredFieldValidator6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator6"
        __ctrl.ControlToValidate = "AutoClearClipboard"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Automatically Clear Clipboard is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268057, 220, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1267.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1267() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268277, 10, True})
        Return __ctrl
    End Function

    '''<summary>
    '''RequiredFieldValidator7 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator7() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator7"
        __ctrl.ControlToValidate = "AutoHidePasswords"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' A disabled validator is skipped on both the client and the server, so AutoHidePasswords
        ' is not required until other code sets Enabled to True.
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Set Time is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268287, 214, False})

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control1268.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1268() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace after the last validator.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268501, 10, True})
        Return __ctrl
    End Function

End Class
End Namespace
