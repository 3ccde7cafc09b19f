' Builds the Active Directory, Allowed IP Ranges, API Keys and Auditing page views, along with the
' literal markup that sits between them. Each page view builder creates a RadPageView, stores it
' in its page field, and adds its children in order through IParserAccessor. Those children are a
' literal with the padded div, intro text and bold label, then one text box, then a literal with
' the unit word and the closing div. The API Keys view gets only a literal. The text boxes' IDs
' are the keys under which the inherited page saves and restores their values in the settings
' file, so changing an ID leaves the old stored value unread.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx

    ' The first four tabs of RadMultiPage1. No markup holds them: each tab has the controls that
    ' the validators name (the API Keys tab has none), labelled from their error messages.

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As LiteralControl
        ' Only whitespace and an HTML comment marking where the tab's markup begins. It renders as
        ' is and holds no setting.
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- Beginning of Active Directory Options Tab -->" & vbCrLf & "                ")
        ' The inherited __PageInspector_SetTraceData has an empty body, so this call and the
        ' numbers in it change nothing the page renders or stores. The same holds for every such
        ' call in this file.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33156, 86, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As LiteralControl
        ' Opens the tab's padded div, which stays open until the literal from
        ' __BuildControl__control74 closes it. These two literals must stay paired around the text
        ' box.
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify settings for Active Directory below as appropriate." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pause between synchronizing Security Groups:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33310, 305, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurityGroupSyncPause() As TextBox
        Dim ctrl As New TextBox()
        ' Assigning the page field is what lets the page's own code reach this instance by name.
        SecurityGroupSyncPause = ctrl
        ' The skin is applied before Width and MaxLength are set, so those explicit values win
        ' over any that the style sheet skin gives a text box.
        ctrl.ApplyStyleSheetSkin(Me)
        ' SettingControls picks this box up because it is a TextBox with an ID. On the first
        ' request Page_Load restores the value stored under "SecurityGroupSyncPause", and
        ' SaveSettings writes it back under the same key.
        ctrl.ID = "SecurityGroupSyncPause"
        ctrl.Width = New Unit(50.0, UnitType.Pixel)
        ' MaxLength becomes the input's maxlength attribute, which only limits typing in the
        ' browser; the server takes the posted text as it arrives.
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33615, 99, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As LiteralControl
        ' Closes the div opened by __BuildControl__control73. The leading space keeps the unit
        ' word apart from the box.
        Dim ctrl As New LiteralControl(" seconds" & vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33714, 98, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlActiveDirectoryOptionsPage() As RadPageView
        Dim pageView As New RadPageView()
        ActiveDirectoryOptionsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        ' SettingControls does not yield the page view itself, because RadPageView is not one of
        ' its setting types. It still recurses into the view's Controls and reaches the text box.
        pageView.ID = "ActiveDirectoryOptionsPage"
        ' Children added here render in this order, and SettingControls yields them in the same
        ' order, which is the order SaveSettings writes them. Restoring goes by ID, so this order
        ' does not affect what is read back.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(__BuildControl__control73())
        parser.AddParsedSubObject(__BuildControlSecurityGroupSyncPause())
        parser.AddParsedSubObject(__BuildControl__control74())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 33242, 592, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Active Directory Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Allowed IP Ranges Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52510, 143, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As LiteralControl
        ' The asterisk is only markup with the requiredField class; nothing in this builder checks
        ' that the box is filled.
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify settings for Allowed IP Ranges below as appropriate." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Inactivity Time Out for Allowed IP Ranges:</strong><span class=""requiredField"">*</span>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 52708, 340, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoteInactivityTimeout() As TextBox
        Dim ctrl As New TextBox()
        RemoteInactivityTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Key "RemoteInactivityTimeout" in the settings file, read on the first request and
        ' written on Save, as for SecurityGroupSyncPause.
        ctrl.ID = "RemoteInactivityTimeout"
        ctrl.Width = New Unit(50.0, UnitType.Pixel)
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53048, 100, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As LiteralControl
        Dim ctrl As New LiteralControl(" mins" & vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53148, 95, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowedIPPage() As RadPageView
        Dim pageView As New RadPageView()
        AllowedIPPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "AllowedIPPage"
        Dim parser As IParserAccessor = pageView
        ' Same three-part pattern as the Active Directory view: the opening literal, the text box,
        ' then the closing literal from __BuildControl__control177.
        parser.AddParsedSubObject(__BuildControl__control176())
        parser.AddParsedSubObject(__BuildControlRemoteInactivityTimeout())
        parser.AddParsedSubObject(__BuildControl__control177())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 52653, 612, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Allowed IP Ranges Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of API Keys Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58523, 127, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As LiteralControl
        ' The whole body of the API Keys tab. With no setting control under this view,
        ' SettingControls finds nothing here and the settings file gets no entry for it.
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        There are currently no API Key settings to specify." & vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58702, 249, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIKeyPage() As RadPageView
        Dim pageView As New RadPageView()
        APIKeyPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "APIKeyPage"
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(__BuildControl__control208())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 58650, 323, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of API Keys Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Auditing Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67355, 118, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify settings for Auditing below as appropriate." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Number of active auditing data records to keep:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67527, 300, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuditArchiveActiveRows() As TextBox
        Dim ctrl As New TextBox()
        AuditArchiveActiveRows = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuditArchiveActiveRows"
        ' At 100 pixels, this box is wider than the other two boxes in this file; the browser
        ' limit is still 100 characters.
        ctrl.Width = New Unit(100.0, UnitType.Pixel)
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67827, 100, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As LiteralControl
        Dim ctrl As New LiteralControl(" records" & vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67927, 98, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView1() As RadPageView
        Dim pageView As New RadPageView()
        RadPageView1 = pageView
        pageView.ApplyStyleSheetSkin(Me)
        ' The ID and the RadPageView1 field keep a generic name, unlike the other views here, so
        ' any code that looks this view up must use it.
        pageView.ID = "RadPageView1"
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(__BuildControl__control255())
        parser.AddParsedSubObject(__BuildControlAuditArchiveActiveRows())
        parser.AddParsedSubObject(__BuildControl__control256())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 67473, 574, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As LiteralControl
        ' Ends the Auditing tab and opens the Authentication Options tab comment. That tab's first
        ' content literal comes from __BuildControl__control302.
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Auditing Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76186, 132, True})
        Return ctrl
    End Function

End Class
End Namespace
