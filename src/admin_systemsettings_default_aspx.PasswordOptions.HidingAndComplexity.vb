' Builds the server controls and static HTML for one block of an admin system-settings page. The
' block holds a checkbox list of fields to hide, two Yes/No radio lists about creating password
' records with Guest or View permissions, a three-way radio list choosing how visible passwords
' are auto-hidden, and the input panels for those hiding modes. Each builder creates one control,
' stores it in the matching page field when it has one, applies the stylesheet skin before setting
' its own properties, and reports it through __PageInspector_SetTraceData before returning it.
' Container builders call their child builders and add the results with AddParsedSubObject in
' document order, so the literal HTML fragments between them must stay in sequence to give
' well-formed tables and divs. The Set Time panel is built visible and the complexity panel is
' hidden by CSS, which matches the radio list's default selection.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Item for the hide-fields list. Its Value is True, the same as the Notes item, so these two
    ''' items differ only by Text and position, and any code reading them must go by index or Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1126() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Description"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1127() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Notes"
        Return item
    End Function

    ''' <summary>
    ''' Fills the hide-fields collection in display order: first the item from
    ''' __BuildControl__control1125, then Description, then Notes. Add appends, so this call order
    ''' fixes both the rendered order and the indexes 0, 1 and 2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1124(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control1125()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control1126()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control1127()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Creates the horizontal checkbox list of fields to hide. It assigns the
    ''' HideFieldsRequestAccess field first, so page code works with the same instance that goes
    ''' into the control tree.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideFieldsRequestAccess() As CheckBoxList
        Dim ctrl As New CheckBoxList()
        HideFieldsRequestAccess = ctrl
        ' The skin is applied before ID and layout are set, so the explicit values below override
        ' anything the stylesheet theme supplies for this control.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideFieldsRequestAccess"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Items are added straight into the list's own Items collection, so there is no separate
        ' list to keep in sync.
        __BuildControl__control1124(ctrl.Items)
        ' Server controls pass a final False to the trace call, while the literal fragments in
        ' this class pass True.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230519, 376, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Bold label for the guest question. The trailing &amp;nbsp; keeps the comment icon that
    ''' follows on the same line as the text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1128() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />       " & vbCrLf & vbCrLf & "                         <strong>Allow users to create password records when they only have Guest permissions to the Password List:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230895, 197, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Comment icon beside the guest question. Its explanation exists only as a ToolTip, so users
    ''' see it on hover and not in the page text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Image
        Dim ctrl As New Image()
        Image5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image5"
        ' The ~ prefix is resolved against the application root when the control renders, so the
        ' icon path does not depend on the page's folder depth.
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "Guest permissions are applied to a Password List when access to individual password records is granted"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231092, 208, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1129() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231300, 58, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Yes option for guest creation, preselected. A fresh page shows Yes until loaded settings or
    ''' posted state change the selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1131() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1132() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes and then No, so index 0 carries the string True and index 1 carries False, and
    ''' SelectedValue returns one of those two strings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1130(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control1131()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control1132()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Horizontal Yes/No list for guest creation, assigned to GuestCanCreatePasswords before it is
    ''' configured, following the same skin-then-properties order as the other builders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGuestCanCreatePasswords() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        GuestCanCreatePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GuestCanCreatePasswords"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1130(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231358, 308, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the View-permission question. Unlike the guest label, it has no icon and ends with
    ''' a line break, so the radio list below starts on its own line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1133() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to create password records when they only have View permissions to the Password List:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231666, 240, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Yes is preselected here as well, so both creation questions default to True when nothing
    ''' else sets them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1135() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1136() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1134(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control1135()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control1136()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds the View-permission Yes/No list in the same way as the guest list. Its item values
    ''' are likewise the strings True and False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlViewCanCreatePasswords() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ViewCanCreatePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ViewCanCreatePasswords"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1134(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231906, 307, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading for the auto-hide settings. It states that the values below are measured in seconds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1137() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                                           " & vbCrLf & "                        <strong>Automatically hide visible passwords based on the following conditions (in seconds):</strong>&nbsp;<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232213, 250, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' T selects the timed hide mode and is preselected. This is why HP_SetTime is built visible
    ''' while HP_Complexity starts with display: none.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1139() As ListItem
        Dim item As New ListItem()
        item.Value = "T"
        item.Selected = True
        item.Text = "Set Time"
        Return item
    End Function

    ''' <summary>
    ''' C selects hiding by password complexity. The five rating boxes in HP_Complexity belong to
    ''' this mode.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1140() As ListItem
        Dim item As New ListItem()
        item.Value = "C"
        item.Text = "Password Complexity"
        Return item
    End Function

    ''' <summary>
    ''' L selects hiding by password length. The option values are single letters, so code reading
    ''' SelectedValue compares against T, C or L rather than against the displayed text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1141() As ListItem
        Dim item As New ListItem()
        item.Value = "L"
        item.Text = "Password Length"
        Return item
    End Function

    ''' <summary>
    ''' Adds the options in the order T, C, L, giving indexes 0, 1 and 2. The preselected T
    ''' therefore sits at index 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1138(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control1139()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control1140()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control1141()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Radio list that picks the auto-hide mode. It is assigned to HidePasswordsRadioButton before
    ''' configuration, like the other lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHidePasswordsRadioButton() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        HidePasswordsRadioButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HidePasswordsRadioButton"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The onclick attribute is written as-is onto the list's outer element, so a click on any
        ' of its radio buttons bubbles up and runs the client function showHidePasswordsOptions.
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "showHidePasswordsOptions();")
        __BuildControl__control1138(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232463, 447, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1142() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232910, 28, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1143() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233034, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Seconds box for the timed mode. It accepts free text of up to 100 characters, and the hint
    ''' that follows it says 0 turns the feature off.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoHidePasswords() As TextBox
        Dim ctrl As New TextBox()
        AutoHidePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoHidePasswords"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(150.0, UnitType.Pixel)
        ' The top margin goes in as a raw style attribute because WebControl has no margin
        ' property. Width is set separately through the Unit value.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233064, 120, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1144() As LiteralControl
        ' Hint text placed after the seconds box. Being a plain literal, it is only guidance shown
        ' to the user.
        Dim ctrl As New LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233184, 52, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Div panel for the timed mode, holding leading whitespace, the seconds box and the hint.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_SetTime() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        HP_SetTime = ctrl
        ctrl.ID = "HP_SetTime"
        ' Visible stays True so the div is always written to the HTML. The complexity panel is
        ' also rendered and is hidden only by CSS, so both panels exist in the page on the client.
        ctrl.Visible = True
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px;")
        Dim literal1 As LiteralControl = __BuildControl__control1143()
        Dim autoHideBox As TextBox
        Dim literal2 As LiteralControl
        ' AddParsedSubObject appends children in call order, giving the sequence whitespace, text
        ' box, hint. Swapping the calls would move the hint before the box.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        autoHideBox = __BuildControlAutoHidePasswords()
        parser.AddParsedSubObject(autoHideBox)
        literal2 = __BuildControl__control1144()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232938, 304, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1145() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233242, 28, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the complexity table with a header row of five ratings, from Very Poor to Excellent,
    ''' each in a 75px cell. It ends inside the first data cell, where the Very Poor box goes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1146() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Very Poor</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Weak</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Average</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Strong</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Excellent</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233369, 749, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Box for the Very Poor rating, 50px wide with a 100-character limit. The other four rating
    ''' boxes use the same settings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlVeryPoorComplexity() As TextBox
        Dim ctrl As New TextBox()
        VeryPoorComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VeryPoorComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234118, 95, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the current table cell and opens the next one. Four of these separators sit between
    ''' the five rating boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1147() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234213, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlWeakComplexity() As TextBox
        Dim ctrl As New TextBox()
        WeakComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WeakComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234260, 91, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1148() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234351, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAverageComplexity() As TextBox
        Dim ctrl As New TextBox()
        AverageComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AverageComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234398, 94, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1149() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234492, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrongComplexity() As TextBox
        Dim ctrl As New TextBox()
        StrongComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StrongComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234539, 93, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1150() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234632, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExcellentComplexity() As TextBox
        Dim ctrl As New TextBox()
        ExcellentComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExcellentComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234679, 96, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the last cell, the row and the table. It must be added after the Excellent box, or
    ''' the markup is left unbalanced.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1151() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234775, 108, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Div panel for the complexity mode, holding the five-column ratings table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_Complexity() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        HP_Complexity = ctrl
        ctrl.ID = "HP_Complexity"
        ' display: none hides the panel in the browser while still rendering its inputs, unlike
        ' Visible = False, which would leave them out of the HTML.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
        Dim literal1 As LiteralControl = __BuildControl__control1146()
        Dim excellentBox As TextBox
        Dim literal6 As LiteralControl
        Dim veryPoorBox As TextBox
        Dim literal2 As LiteralControl
        Dim weakBox As TextBox
        Dim literal3 As LiteralControl
        Dim averageBox As TextBox
        Dim literal4 As LiteralControl
        Dim strongBox As TextBox
        Dim literal5 As LiteralControl
        ' The children are interleaved as table start, Very Poor, separator, Weak, separator,
        ' Average, separator, Strong, separator, Excellent, table end. That makes eleven
        ' additions, and each box lands in the cell under its heading.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        veryPoorBox = __BuildControlVeryPoorComplexity()
        parser.AddParsedSubObject(veryPoorBox)
        literal2 = __BuildControl__control1147()
        parser.AddParsedSubObject(literal2)
        weakBox = __BuildControlWeakComplexity()
        parser.AddParsedSubObject(weakBox)
        literal3 = __BuildControl__control1148()
        parser.AddParsedSubObject(literal3)
        averageBox = __BuildControlAverageComplexity()
        parser.AddParsedSubObject(averageBox)
        literal4 = __BuildControl__control1149()
        parser.AddParsedSubObject(literal4)
        strongBox = __BuildControlStrongComplexity()
        parser.AddParsedSubObject(strongBox)
        literal5 = __BuildControl__control1150()
        parser.AddParsedSubObject(literal5)
        excellentBox = __BuildControlExcellentComplexity()
        parser.AddParsedSubObject(excellentBox)
        literal6 = __BuildControl__control1151()
        parser.AddParsedSubObject(literal6)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233270, 1619, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1152() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234889, 28, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the length table with three 110px headers, Length 1 to 3, then opens the first data
    ''' cell. It places a left-floated &lt;= label there, so the next control appears beside it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1153() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 1</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 2</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 3</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"">" & vbCrLf & "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235012, 741, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First length threshold box. Unlike the rating boxes, it also has a fixed 17px height so that
    ''' it lines up with the floated &lt;= label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue1() As TextBox
        Dim ctrl As New TextBox()
        LengthValue1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LengthValue1"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0, UnitType.Pixel)
        ctrl.Height = New Unit(17.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235753, 103, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds a line break, then opens a div that begins with the words Hide in. The div and the
    ''' table cell are left open, so whatever the container adds next renders inside them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1154() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235856, 175, True})
        Return ctrl
    End Function

End Class
End Namespace
