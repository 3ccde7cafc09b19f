' Builds the server controls for the High Availability tab of the system settings admin page and
' for the first part of the Hosts tab. Each builder creates one control, stores it in the matching
' page field where one exists, applies the page skin, sets its ID and properties, and returns it.
' Parent builders call their child builders in markup order, and the literal HTML fragments open
' tags that later literals close, so the order of the calls decides both layout and well-formed
' output. HighAvailabilityPage is the only builder here that assembles a container. The Hosts-tab
' builders each return a control for a parent builder to add in page order.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Opens the High Availability tab body with a padded div that is only closed by the literal
    ''' from __BuildControl__control646, so these two must stay first and last among
    ''' HighAvailabilityPage's children.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control641() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify how often the High Availability instance of Passwordstate should check for new or updated Images and Logos:" & vbCrLf & "                        <br /><br />" & vbCrLf & "                        Check every (mins) <span class=""requiredField"">*</span>" & vbCrLf & "                        ")
        ' Every builder that records trace data passes the same shape of array: the control, a
        ' null, two integers and a flag. Literal builders pass True as the flag and control
        ' builders pass False.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 156084, 375, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the minutes input for the High Availability image and logo check and stores it in
    ''' HACheckForImages, so page code reads the entered value through that field once the tree is
    ''' built.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHACheckForImages() As TextBox
        Dim textBox As New TextBox()
        ' The field is assigned before any property is set, so the field and the control placed in
        ' the tree are the same object.
        HACheckForImages = textBox
        ' The skin is applied before ID, MaxLength and Width are set, so these explicit
        ' assignments overwrite any values the theme skin supplies for the same properties.
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HACheckForImages"
        ' A MaxLength of 4 caps typed input at four characters, so the largest all-digit entry is
        ' 9999 minutes. This control itself does not restrict input to digits.
        textBox.MaxLength = 4
        textBox.Width = New Unit(30.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 156459, 91, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Ends the minutes line with two breaks and adds the bold prompt for the alert role, which
    ''' sits directly before the SendHAAccessEmail combo box.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control642() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <strong>When a user accesses the High Availability instance of Passwordstate, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 156550, 287, True})
        Return literal
    End Function

    ''' <summary>
    ''' The first alert option's Value "1" is the string page code gets from the combo box when this
    ''' item is chosen.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control644() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 157021, 115, False})
        Return item
    End Function

    ''' <summary>
    ''' The second option's Value is the letter code "SS", so the values in this list are not all
    ''' numeric. Parsing the selected value as an integer would fail for this item.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control645() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "System Settings"
        item.ImageUrl = "~/images/black-system-settings-16.png"
        item.Value = "SS"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 157170, 110, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the two alert options in display order: the item from __BuildControl__control644 first,
    ''' then the item from __BuildControl__control645.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control643(ByVal items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control644())
        items.Add(__BuildControl__control645())
    End Sub

    ''' <summary>
    ''' Builds the alert-role combo box as a Telerik RadComboBox, stores it in SendHAAccessEmail,
    ''' and fills its items through __BuildControl__control643.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSendHAAccessEmail() As RadComboBox
        Dim comboBox As New RadComboBox()
        SendHAAccessEmail = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "SendHAAccessEmail"
        ' The "Metro" Skin is a Telerik skin name set directly on the control, apart from the page
        ' theme applied by ApplyStyleSheetSkin.
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(225.0, UnitType.Pixel)
        ' Sets a style attribute through IAttributeAccessor to add 10px of top padding above the
        ' combo box.
        CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control643(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 156837, 529, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control646() As LiteralControl
        ' Closes the div opened by __BuildControl__control641. Removing or reordering this literal
        ' leaves the tab's markup unbalanced.
        Dim literal As New LiteralControl(vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157366, 90, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the High Availability tab as a RadPageView and stores it in HighAvailabilityPage.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHighAvailabilityPage() As RadPageView
        Dim pageView As New RadPageView()
        HighAvailabilityPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "HighAvailabilityPage"
        ' Children go in through IParserAccessor.AddParsedSubObject in markup order: opening text,
        ' minutes box, prompt, combo box, closing text. Rendering follows this order, so swapping
        ' two calls moves an input away from its label.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(__BuildControl__control641())
        parser.AddParsedSubObject(__BuildControlHACheckForImages())
        parser.AddParsedSubObject(__BuildControl__control642())
        parser.AddParsedSubObject(__BuildControlSendHAAccessEmail())
        parser.AddParsedSubObject(__BuildControl__control646())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 156022, 1456, False})
        Return pageView
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control647() As LiteralControl
        ' Holds only HTML comments that mark the end of the High Availability tab and the start of
        ' the Hosts tab. They are emitted to the browser as-is and carry no controls.
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of High Availability Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Hosts Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157478, 140, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control648() As LiteralControl
        ' Opens the Hosts tab body with a padded div and a fieldset for new-host defaults. The
        ' fieldset is closed by __BuildControl__control657, while the div stays open through every
        ' literal in this file.
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify settings for Hosts below as appropriate." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">New Host Record Default Settings</legend>" & vbCrLf & vbCrLf & "                            <strong>When adding new Host records into Passwordstate, use the following as the Default Virtual Machine Type:</strong><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157669, 566, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control650() As ListItem
        ' The ListItem builders call neither ApplyStyleSheetSkin nor the trace method, because
        ' ListItem is not a Control. Only Value and Text are set.
        Dim item As New ListItem()
        item.Value = "Amazon"
        item.Text = "Amazon"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control651() As ListItem
        Dim item As New ListItem()
        item.Value = "Azure"
        item.Text = "Azure"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control652() As ListItem
        Dim item As New ListItem()
        ' This is the only virtual machine type whose Value and Text differ. Choosing "Google
        ' Cloud" gives page code the value "Google".
        item.Value = "Google"
        item.Text = "Google Cloud"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control653() As ListItem
        Dim item As New ListItem()
        item.Value = "HyperV"
        item.Text = "HyperV"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control654() As ListItem
        Dim item As New ListItem()
        item.Value = "VirtualBox"
        item.Text = "VirtualBox"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control655() As ListItem
        Dim item As New ListItem()
        item.Value = "VMware"
        item.Text = "VMware"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control656() As ListItem
        Dim item As New ListItem()
        item.Value = "Xen"
        item.Text = "Xen"
        Return item
    End Function

    ''' <summary>
    ''' Adds the seven virtual machine types. None is marked Selected, so the list renders with no
    ''' radio button checked until page code selects one.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control649(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control650())
        items.Add(__BuildControl__control651())
        items.Add(__BuildControl__control652())
        items.Add(__BuildControl__control653())
        items.Add(__BuildControl__control654())
        items.Add(__BuildControl__control655())
        items.Add(__BuildControl__control656())
    End Sub

    ''' <summary>
    ''' Builds the default virtual machine type list, stores it in VirtualMachineType, and lays its
    ''' radio buttons out horizontally.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlVirtualMachineType() As RadioButtonList
        Dim radioList As New RadioButtonList()
        VirtualMachineType = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "VirtualMachineType"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        ' CausesValidation is False, so a postback from this list skips the page validators.
        ' AutoPostBack is left at its default here, so changing the choice does not post back by
        ' itself.
        radioList.CausesValidation = False
        __BuildControl__control649(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 158235, 760, False})
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control657() As LiteralControl
        ' Closes the new-host defaults fieldset and opens the Host Heartbeat Polling fieldset. It
        ' stops mid-sentence inside a floated span and strong tag, which
        ' __BuildControl__control658 closes after the ManagedHostOfflineDays box.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Host Heartbeat Polling</legend>" & vbCrLf & "                        Each Host will be polled daily to check the online status, during the hours specified for the relevant Operating System. The polling hours per Operating System can be changed on the screen Administration -> Passwordstate Administration -> Host Types and Operating Systems." & vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <span style=""float: left;""><strong>If a Managed Host cannot be reached for &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158995, 717, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the day-count box for unreachable managed hosts, stored in ManagedHostOfflineDays.
    ''' The box sits between the label that opens the sentence and the literal that ends it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlManagedHostOfflineDays() As TextBox
        Dim textBox As New TextBox()
        ManagedHostOfflineDays = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ManagedHostOfflineDays"
        textBox.Width = New Unit(50.0, UnitType.Pixel)
        ' MaxLength 100 lets far more characters in than the 50px width shows, so the length limit
        ' does not bound the day count. For example, a 100-digit number would be accepted by this
        ' control.
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 159712, 120, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control658() As LiteralControl
        Dim literal As New LiteralControl(" Days in a row, then</strong></span>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 159832, 62, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control660() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        ' Only "Do Nothing" is marked Selected, so on first render the managed-host action shows
        ' value "0" checked.
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control661() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Set the Host to Unmanaged"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control662() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Delete the Host"
        Return item
    End Function

    ''' <summary>
    ''' Adds the managed-host actions with values "0", "1" and "2", in the order they appear on
    ''' screen.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control659(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control660())
        items.Add(__BuildControl__control661())
        items.Add(__BuildControl__control662())
    End Sub

    ''' <summary>
    ''' Builds the managed-host offline action list, stored in ManagedHostOfflineProcess. Unlike the
    ''' text boxes and VirtualMachineType, it has AutoPostBack True, so picking an option posts the
    ''' page back at once.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlManagedHostOfflineProcess() As RadioButtonList
        Dim radioList As New RadioButtonList()
        ManagedHostOfflineProcess = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ManagedHostOfflineProcess"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        radioList.CausesValidation = False
        radioList.AutoPostBack = True
        ' Floating the list left keeps it on the same line as the floated label span that comes
        ' before it.
        CType(radioList, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control659(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 159894, 471, False})
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control663() As LiteralControl
        ' Starts the same sentence pattern for unmanaged hosts, again opening a floated span and
        ' strong tag that __BuildControl__control664 closes.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <span style=""float: left;""><strong>If an Unmanaged Host cannot be reached for &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 160365, 152, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the day-count box for unreachable unmanaged hosts, stored in
    ''' UnmanagedHostOfflineDays, with the same 50px width and length limit as the managed-host box.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlUnmanagedHostOfflineDays() As TextBox
        Dim textBox As New TextBox()
        UnmanagedHostOfflineDays = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "UnmanagedHostOfflineDays"
        textBox.Width = New Unit(50.0, UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 160517, 122, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control664() As LiteralControl
        Dim literal As New LiteralControl(" Days in a row, then</strong></span>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 160639, 62, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control666() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control667() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        ' Here the value "1" means "Delete the Host", while in the managed-host list "1" means
        ' "Set the Host to Unmanaged" and "2" means delete. The same value stands for different
        ' actions in the two lists.
        item.Text = "Delete the Host"
        Return item
    End Function

    ''' <summary>
    ''' Adds only two unmanaged-host actions: value "0" for doing nothing, which is preselected, and
    ''' value "1" for delete.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control665(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control666())
        items.Add(__BuildControl__control667())
    End Sub

    ''' <summary>
    ''' Builds UnmanagedHostOfflineProcess with the same horizontal layout, left float and immediate
    ''' postback as the managed-host list.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlUnmanagedHostOfflineProcess() As RadioButtonList
        Dim radioList As New RadioButtonList()
        UnmanagedHostOfflineProcess = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "UnmanagedHostOfflineProcess"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        radioList.CausesValidation = False
        radioList.AutoPostBack = True
        CType(radioList, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control665(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 160701, 383, False})
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control668() As LiteralControl
        ' Opens the bold ping packet size sentence. The PingPacketSize box follows it, and
        ' __BuildControl__control669 closes the sentence with " bytes".
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Heartbeat Ping Test, use a Packet Size of ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161084, 126, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the ping packet size box, stored in PingPacketSize. Its unit, bytes, comes only from
    ''' the literal that follows.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPingPacketSize() As TextBox
        Dim textBox As New TextBox()
        PingPacketSize = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PingPacketSize"
        textBox.Width = New Unit(50.0, UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 161210, 112, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control669() As LiteralControl
        ' Ends the packet size sentence and opens the echo-request sentence. That sentence spans
        ' two inputs, HBPingRequests and HBPingTimeout, joined by __BuildControl__control670.
        Dim literal As New LiteralControl(" bytes</strong>" & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Heartbeat Ping Test, send ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161322, 123, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the echo-request count box, stored in HBPingRequests. It is the first of the two
    ''' inputs inside one bold sentence.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHBPingRequests() As TextBox
        Dim textBox As New TextBox()
        HBPingRequests = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HBPingRequests"
        textBox.Width = New Unit(50.0, UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 161445, 112, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control670() As LiteralControl
        ' Joins the request count to the ping timeout inside the same strong element, so it has no
        ' markup of its own.
        Dim literal As New LiteralControl(" echo requests, with a timeout of ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161557, 34, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the ping timeout box, stored in HBPingTimeout. Its unit, milliseconds, comes from the
    ''' literal that follows.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHBPingTimeout() As TextBox
        Dim textBox As New TextBox()
        HBPingTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HBPingTimeout"
        textBox.Width = New Unit(50.0, UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 161591, 111, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control671() As LiteralControl
        ' Closes the ping sentence in milliseconds and opens the open-port timeout sentence that
        ' surrounds HBOpenPortTimeout.
        Dim literal As New LiteralControl(" milliseconds</strong>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>For the Heartbeat Open Port Test, use a timeout of ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161702, 145, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the open-port timeout box, stored in HBOpenPortTimeout, with the same width, length
    ''' limit and no-postback setting as the other heartbeat inputs.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHBOpenPortTimeout() As TextBox
        Dim textBox As New TextBox()
        HBOpenPortTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HBOpenPortTimeout"
        textBox.Width = New Unit(50.0, UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 161847, 115, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control672() As LiteralControl
        ' Closes the heartbeat fieldset and opens the Host Connectivity Timeout fieldset. Both
        ' that fieldset and the tab div are still open when this literal ends on a non-breaking
        ' space, ready for the next input.
        Dim literal As New LiteralControl(" milliseconds</strong> (port test is only executed if ping test fails)" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Host Connectivity Timeout Settings</legend>" & vbCrLf & vbCrLf & "                        Specify timeout settings for the execution Discovery, Reset and Password Validation Scripts." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Specify the timeout period for establishing a connection to the remote Host:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161962, 577, True})
        Return literal
    End Function

End Class
End Namespace
