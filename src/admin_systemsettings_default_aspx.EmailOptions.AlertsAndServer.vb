' Builds part of the system-settings admin page: a minutes text box, three Telerik combo boxes
' that choose who receives access-request and export alerts, and a table of mail-server fields
' followed by account credentials. Each __BuildControl function creates one control and stores
' named ones in the page member of the same name. It then applies the stylesheet skin and its own
' property values, and reports the control to __PageInspector_SetTraceData before returning it.
' Combo boxes and radio lists get their items from a separate Sub that fills the passed Items
' collection in a fixed order. The LiteralControl fragments hold raw HTML that opens and closes
' divs, rows and cells around neighbouring controls, so they form valid markup only when added in
' the order they sit here.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the text box for the minutes value that the following "Minute(s)" literal labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExcessiveMinutes() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        ' The box is assigned to the page member before anything else, so the member and the
        ' returned control are the same instance, and other code on the page reaches the box
        ' through ExcessiveMinutes.
        Me.ExcessiveMinutes = __ctrl
        ' The skin is applied before the ID, MaxLength and Width assignments, so any of those that
        ' the skin also sets end up with the values written below.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExcessiveMinutes"
        ' Limits typing in the browser to four characters, so the longest whole number a user can
        ' enter is 9999.
        __ctrl.MaxLength = 4
        ' Renders a box 30 pixels wide, sized for the four characters allowed above.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Passes the control with fixed values to the trace hook; across this file the last
        ' element is False for server controls and True for literal markup.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144209, 91, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static HTML that labels the minutes box and closes the div opened before that box. It then
    ''' introduces the first access-request combo box, ending with whitespace so the combo renders
    ''' directly after the trailing line break.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control584() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                     Minute(s)" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                    " & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                        " & vbCrLf &
            "                    <strong>When users 'Request Access' to Passwords or Password Lists, in addition to emailing the request to Password List Administrators, also email it to Security Administrators with the following roles:</strong>&nbsp;" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144300, 432, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First item of SendAccessRequestsToSecurityAdmins; Value "0" is the choice to send the
    ''' request to no Security Administrators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control586() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do Not Send To Any"
        ' A "~" path is resolved from the application root, so the icon must sit in the images
        ' folder at that root.
        __ctrl.ImageUrl = "~/images/black-thumbs-down-16.png"
        ' Item values are strings, and this combo mixes "0", "1" and "PL", so code reading the
        ' selected value has to compare text rather than parse a number.
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144917, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second item, Value "1", covering all Security Administrators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control587() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "All Security Administrators"
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145051, 115, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third item, Value "PL", labelled Password Lists; the same label, image and value recur in
    ''' both combo boxes built below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control588() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145192, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a combo's item collection in display order: "0", then "1", then "PL", so index 0 is
    ''' the do-not-send choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control585(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control586()
        ' Each item is fully built before Add, so it enters the collection with its text, image
        ' and value already set.
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control587()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control588()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Builds the combo for copying access requests to Security Administrators, alongside the
    ''' Password List Administrators who receive them anyway.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSendAccessRequestsToSecurityAdmins() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        ' Stored in the page member before configuration, so the page's other code works with this
        ' same instance.
        Me.SendAccessRequestsToSecurityAdmins = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SendAccessRequestsToSecurityAdmins"
        ' Skin names the Telerik visual skin, which is separate from the ASP.NET stylesheet skin
        ' applied just above.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The cast reaches the interface's SetAttribute, which writes a raw style attribute adding
        ' 10 pixels of space above the combo.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added after the skin and properties are set; the collection comes from this
        ' new combo, so the items belong to it.
        Me.__BuildControl__control585(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144732, 642, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Markup between the first and second combo boxes: three line breaks and the prompt for the
    ''' fallback rule used when a Password List has no Administrators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control589() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                        " & vbCrLf &
            "                    <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                    <strong>When users 'Request Access' to Passwords or Password Lists, if there are no Administrators assigned to the Password List, email the request to Security Administrators with the following roles:</strong>&nbsp;" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145374, 355, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First item of SendAccessRequestsTo, Value "1"; unlike the other two combos this one has no
    ''' "0" item, so its choices are only "1" and "PL".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control591() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "All Security Administrators"
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145900, 115, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second and last item of this combo, Value "PL".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control592() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146041, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds two items, "1" then "PL", so index 0 is All Security Administrators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control590(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control591()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control592()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds the combo naming who receives access requests when the Password List has no
    ''' Administrators assigned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSendAccessRequestsTo() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.SendAccessRequestsTo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SendAccessRequestsTo"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Fills the two-item list after the combo's skin, width and padding are set.
        Me.__BuildControl__control590(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145729, 494, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading for the export-alert combo, placed after three line breaks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control593() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                    <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                    <strong>Send email alerts to Security Administrators (with the following role) when passwords are exported:</strong>&nbsp;<br />" & vbCrLf &
            "                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146223, 217, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First export-alert item, Value "0", shown as Do Not Send Alerts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control595() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do Not Send Alerts"
        __ctrl.ImageUrl = "~/images/black-thumbs-down-16.png"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146619, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "1", shown as All Security Administrators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control596() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "All Security Administrators"
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146757, 115, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "PL", shown as Password Lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control597() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146902, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds "0", "1", "PL" in the same order as the first combo, so both lists line up by position
    ''' as well as by value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control594(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control595()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control596()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control597()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Builds the combo that chooses recipients of export alerts; it matches
    ''' SendAccessRequestsToSecurityAdmins in skin, width, padding and item values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExportPasswordsAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.ExportPasswordsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExportPasswordsAlert"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items come last, after styling, as with the other two combos.
        Me.__BuildControl__control594(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146440, 676, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the mail-server section with heading text, the start of a table with class style1, and
    ''' a first row whose third cell stays open for the EmailServer text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control598() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                    <br /><br /><br />" & vbCrLf &
            "                                            " & vbCrLf &
            "                    <strong>Use the following settings to send emails from within Passwordstate:</strong>" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <table class=""style1"">" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Email Server Host Name</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147116, 572, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text box for the mail server host name, capped at 100 characters and 170 pixels wide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmailServer() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.EmailServer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EmailServer"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147688, 89, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the host-name cell and row, then opens the port-number row, again leaving the value
    ''' cell open for the next text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control599() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Email Server Port Number</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147777, 375, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Port entry is a plain text box with the same 100-character cap as the host name; no setting
    ''' here restricts it to digits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPortNumber() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PortNumber = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PortNumber"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148152, 88, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the port row and opens the sender-address row, with its value cell left open.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control600() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Send From Email Address</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148240, 374, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text box for the address mail is sent from; member and ID are both MB_SMTPAddress.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMB_SMTPAddress() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.MB_SMTPAddress = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MB_SMTPAddress"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148614, 92, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the sender row and opens the row for the mailbox Yes/No choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control601() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Use Mailbox to Send</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148706, 370, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Yes" item with Value "True"; it is not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control603() As Global.System.Web.UI.WebControls.ListItem
        ' ListItem is not a Control, so no skin is applied and it is not passed to the trace hook;
        ' it only carries text, value and selection.
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "No" item, Value "False", marked Selected, so the list renders with No chosen unless
    ''' something changes the selection later.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control604() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Selected = True
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No, so the preselected No sits at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control602(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control603()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control604()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No list for sending through a mailbox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUseMailboxtoSend() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.UseMailboxtoSend = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UseMailboxtoSend"
        ' The onclick sits on the list's outer element, so clicking either radio button bubbles up
        ' and runs the client function showHideAccountSettings.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showHideAccountSettings();")
        ' Horizontal places Yes and No side by side on one line instead of stacking them.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control602(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149076, 365, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the mailbox row and opens the TLS row, leaving the value cell open for the TLS list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control605() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Send Mail via TLS</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149441, 367, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Yes" for TLS, Value "True", not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control607() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "No" for TLS, Selected, Value "False"; both value strings parse with Boolean.Parse, for
    ''' example "False" gives False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control608() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Selected = True
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No, the same layout as the mailbox list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control606(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control607()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control608()
        __ctrl.Add(item2)
    End Sub

    ''' <summary>
    ''' Builds the TLS Yes/No list; unlike UseMailboxtoSend it gets no onclick, so changing it runs
    ''' no client script set here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMailTLS() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.MailTLS = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MailTLS"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control606(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149808, 319, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the TLS cell, its row and the whole server table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control609() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                     </table>" & vbCrLf &
            vbCrLf &
            "                     ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150127, 124, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A single line break between the server table and the information icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control610() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                         <br />" & vbCrLf &
            "                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150337, 60, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Red information icon shown before the note about password resets; AbsBottom lines its lower
    ''' edge up with the lowest element on the same line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.Image9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image9"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150397, 99, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The note follows the icon with no leading line break, so it stays on the icon's line. It
    ''' then opens a second table whose first row leaves the User Name value cell open.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control611() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(
            "&nbsp;Note: If you have the account below stored in a Password List and the account is configured for Password Resets, then the password below will also be updated once the reset occurs." & vbCrLf &
            "                         <br /><br />" & vbCrLf &
            "                        <table class=""style1"" style=""vertical-align: top;"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">" & vbCrLf &
            "                                    User Name</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 150496, 615, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text box for the account user name, capped at 50 characters, half the limit of the server
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.UserName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserName"
        __ctrl.MaxLength = 50
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151111, 85, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the User Name row and opens the Password row, leaving its value cell open for the
    ''' control that follows this literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control612() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">" & vbCrLf &
            "                                    Password</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 151196, 386, True})
        Return __ctrl
    End Function

End Class
End Namespace
