' Builds the end of the authentication settings tab of the admin system settings page, plus the
' first markup of the branding tab that follows it, as a tree of web controls. Each builder
' function creates one control. Where a page field exists, it stores the control there, applies
' the stylesheet skin and sets its properties. It then passes the control in a five-slot trace
' array to __PageInspector_SetTraceData and returns it. __BuildControlAuthenticationPage calls the
' builders in document order and adds each result to a RadPageView through IParserAccessor, so
' literal markup and input controls alternate in the order they render. The literal strings open
' and close div and fieldset elements across several builders, so that order is also what keeps
' the HTML correctly nested.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Fills the item collection passed in by __BuildControlSafeNetUsernameAutoPop. Add appends, so
    ''' the first item built here is rendered first, which is left-most in the horizontal layout the
    ''' caller sets.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control462(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control463()
        ' Swapping this call with the next one swaps the rendered order of the two choices and
        ' their indexes in the list.
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control464()
        items.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the SafeNetUsernameAutoPop radio list, binds it to the page field of the same name,
    ''' then configures it and fills it with its two items before returning it to the assembler.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUsernameAutoPop() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ' The field is assigned before any configuration, so the page member refers to the same
        ' instance that the assembler adds to the page view.
        SafeNetUsernameAutoPop = ctrl
        ' The skin is applied before ID and layout are set, so the explicit assignments below
        ' override any value a stylesheet skin gives these properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Posted values and view state are matched to the control through this ID within its
        ' naming container. Renaming it would stop the selection from being restored, and it would
        ' no longer match the field name.
        ctrl.ID = "SafeNetUsernameAutoPop"
        ' Horizontal makes the choices render side by side on one row instead of stacked.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The helper writes straight into ctrl.Items, so the items exist before the control is
        ' traced and returned.
        __BuildControl__control462(ctrl.Items)
        ' New Object(4) declares an upper bound of 4, which in Visual Basic gives five slots,
        ' indexes 0 through 4. All five are filled below.
        Dim traceData As Object() = New Object(4) {}
        ' Slot 0 carries the control itself. The remaining slots hold fixed constants that are
        ' passed through unchanged.
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 117372
        traceData(3) = 323
        ' Slot 4 is False here and for every non-literal control in this file. Each LiteralControl
        ' builder passes True instead.
        traceData(4) = False
        ' The trace call comes after the control is fully configured and just before it is
        ' returned.
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns the fixed markup between the two SafeNet radio lists: line breaks plus the bold
    ''' caption for the read-only option.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control465() As LiteralControl
        ' The vbCrLf pieces and leading spaces are written to the response verbatim. Only the br
        ' elements change the layout.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the SafeNet UserName field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 117695
        traceData(3) = 217
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the first choice for SafeNetUsernameReadOnly, with posted value "True" and label
    ''' "Yes".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control467() As ListItem
        Dim item As New ListItem()
        ' Value is the string that SelectedValue returns to the code-behind. Text is only the
        ' visible label, so any parsing must use Value.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Builds the second choice, with posted value "False" and label "No", marked as the default.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control468() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        ' Because the "True" item is not selected, a fresh list starts with SelectedValue =
        ' "False" and SelectedIndex = 1. That holds until the user picks another choice or
        ' code-behind sets one.
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds the Yes item, then the No item, so "Yes" is at index 0 and the default "No" is at index
    ''' 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control466(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control467()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control468()
        items.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates SafeNetUsernameReadOnly following the same steps as the auto-pop list: bind the
    ''' field, apply the skin, set the ID, lay it out horizontally, add the items, trace it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUsernameReadOnly() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        SafeNetUsernameReadOnly = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SafeNetUsernameReadOnly"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The list is filled through __BuildControl__control466, which builds new ListItem
        ' instances. Selected is stored on each ListItem, so sharing items with the auto-pop list
        ' would couple the two selections.
        __BuildControl__control466(ctrl.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 117912
        traceData(3) = 324
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the SafeNet section (div, then fieldset) and opens the fieldset and padded div for
    ''' the email temporary pin code settings. It ends with the caption for the pin length box that
    ''' follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As LiteralControl
        ' The closing tags here pair with openings written by earlier literals in the page view.
        ' The new fieldset and div stay open until __BuildControl__control471 closes them, so
        ' these literals must keep their relative order.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Email Temporary Pin Code Settings</legend>" & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        Please specify appropriate settings below for when one of the Email Temporary Pin Code authentication options are used." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pin Code Length</strong>&nbsp;:&nbsp;" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 118236
        traceData(3) = 618
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the TempPinCodeLength text box, binds the page field, fixes its width and input
    ''' limit, and starts it with empty text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTempPinCodeLength() As TextBox
        Dim ctrl As New TextBox()
        TempPinCodeLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeLength"
        ' MaxLength 100 is rendered as the input's maxlength attribute. That limits typing in the
        ' browser only; it does not check posted values on the server.
        ctrl.MaxLength = 100
        ' Unit(70, UnitType.Pixel) renders as a 70px width, narrow enough for a short number.
        ctrl.Width = New Unit(70, UnitType.Pixel)
        ' The markup default is blank, so any value shown must be written into Text by
        ' code-behind. Reading it as a number must allow for an empty string.
        ctrl.Text = ""
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 118854
        traceData(3) = 102
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Markup between the two pin code boxes: two line breaks, then the bold caption for the expiry
    ''' minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pin Code Expires in Minutes(s)</strong>&nbsp;:&nbsp;" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 118956
        traceData(3) = 150
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates TempPinCodeExpires with the same width, MaxLength and empty default as
    ''' TempPinCodeLength, bound to its own page field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTempPinCodeExpires() As TextBox
        Dim ctrl As New TextBox()
        TempPinCodeExpires = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeExpires"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(70, UnitType.Pixel)
        ' As with the length box, a blank value is what posts back unless code-behind or the user
        ' fills it.
        ctrl.Text = ""
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 119106
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the email pin div and fieldset, then opens the ScramblePad fieldset and padded div.
    ''' It ends with the caption for the minimum pin length box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control471() As LiteralControl
        ' The div and fieldset opened here remain open across the ScramblePadMinPinLength box and
        ' are closed by __BuildControl__control472.
        Dim ctrl As New LiteralControl(vbCrLf & "                        <br />                   " & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">ScramblePad Pin Length</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            If you have chosen to use ScramblePad Authentication, please specify the minimum length of the Pin Number to be used." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Minimum ScramblePad Pin Length</strong>&nbsp;:&nbsp;" & vbCrLf & "                            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 119209
        traceData(3) = 659
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates ScramblePadMinPinLength with the same width and MaxLength as the pin code boxes.
    ''' Unlike them, it starts with text "4".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadMinPinLength() As TextBox
        Dim ctrl As New TextBox()
        ScramblePadMinPinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScramblePadMinPinLength"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(70, UnitType.Pixel)
        ' "4" is only the markup default. If code-behind later writes a stored setting into Text,
        ' that value replaces it; otherwise "4" is what renders and posts back.
        ctrl.Text = "4"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 119868
        traceData(3) = 109
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the ScramblePad div and fieldset, then one more div, ending the markup of the
    ''' authentication tab's content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control472() As LiteralControl
        ' After the pair opened in __BuildControl__control471, the second </div> closes a wrapper
        ' opened earlier in the page view's markup. This literal therefore has to remain the page
        ' view's last child.
        Dim ctrl As New LiteralControl(vbCrLf & "                            <br />                   " & vbCrLf & vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 119977
        traceData(3) = 196
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the authentication tab as a RadPageView whose children are literal markup alternating
    ''' with each settings control. The order of the AddParsedSubObject calls is exactly the render
    ''' order and the order in which page fields get assigned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPage() As RadPageView
        Dim ctrl As New RadPageView()
        AuthenticationPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationPage"
        ' Each builder is called just before its result is added, so a control's page field is set
        ' before the next builder runs.
        Dim literal302 As LiteralControl = __BuildControl__control302()
        ' Casting to IParserAccessor lets children be added the same way the page parser adds
        ' them. On a standard Control, AddParsedSubObject appends to the Controls collection.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal302)
        ' Each input control sits between two literals. The literal before it ends with that
        ' control's caption, and the literal after it starts the next caption or section.
        Dim authenticationOptionCtrl As RadComboBox = __BuildControlAuthenticationOption()
        parser.AddParsedSubObject(authenticationOptionCtrl)
        Dim literal328 As LiteralControl = __BuildControl__control328()
        parser.AddParsedSubObject(literal328)
        Dim autoPopManualUserIDCtrl As RadioButtonList = __BuildControlAutoPopManualUserID()
        parser.AddParsedSubObject(autoPopManualUserIDCtrl)
        Dim literal332 As LiteralControl = __BuildControl__control332()
        parser.AddParsedSubObject(literal332)
        Dim showDomainsLoginScreensCtrl As RadioButtonList = __BuildControlShowDomainsLoginScreens()
        parser.AddParsedSubObject(showDomainsLoginScreensCtrl)
        Dim literal336 As LiteralControl = __BuildControl__control336()
        parser.AddParsedSubObject(literal336)
        Dim twoStepADAuthenticationCtrl As RadioButtonList = __BuildControlTwoStepADAuthentication()
        parser.AddParsedSubObject(twoStepADAuthenticationCtrl)
        Dim literal340 As LiteralControl = __BuildControl__control340()
        parser.AddParsedSubObject(literal340)
        Dim authDisableADUserIDCtrl As RadioButtonList = __BuildControlAuthDisableADUserID()
        parser.AddParsedSubObject(authDisableADUserIDCtrl)
        Dim literal344 As LiteralControl = __BuildControl__control344()
        parser.AddParsedSubObject(literal344)
        Dim disableFormsPasswordResetsCtrl As RadioButtonList = __BuildControlDisableFormsPasswordResets()
        parser.AddParsedSubObject(disableFormsPasswordResetsCtrl)
        Dim literal348 As LiteralControl = __BuildControl__control348()
        parser.AddParsedSubObject(literal348)
        Dim hide2FASecretsCtrl As RadioButtonList = __BuildControlHide2FASecrets()
        parser.AddParsedSubObject(hide2FASecretsCtrl)
        Dim literal352 As LiteralControl = __BuildControl__control352()
        parser.AddParsedSubObject(literal352)
        Dim passwordStrengthComboBoxCtrl As RadComboBox = __BuildControlPasswordStrengthComboBox()
        parser.AddParsedSubObject(passwordStrengthComboBoxCtrl)
        Dim literal353 As LiteralControl = __BuildControl__control353()
        parser.AddParsedSubObject(literal353)
        Dim bruteForceAttemptsCtrl As TextBox = __BuildControlBruteForceAttempts()
        parser.AddParsedSubObject(bruteForceAttemptsCtrl)
        Dim literal354 As LiteralControl = __BuildControl__control354()
        parser.AddParsedSubObject(literal354)
        Dim pauseADLoginErrorCtrl As TextBox = __BuildControlPauseADLoginError()
        parser.AddParsedSubObject(pauseADLoginErrorCtrl)
        Dim literal355 As LiteralControl = __BuildControl__control355()
        parser.AddParsedSubObject(literal355)
        Dim hideAuthenticationOptionsCtrl As RadComboBox = __BuildControlHideAuthenticationOptions()
        parser.AddParsedSubObject(hideAuthenticationOptionsCtrl)
        Dim literal371 As LiteralControl = __BuildControl__control371()
        parser.AddParsedSubObject(literal371)
        Dim totpMaxClockDriftCtrl As TextBox = __BuildControlTOTPMaxClockDrift()
        parser.AddParsedSubObject(totpMaxClockDriftCtrl)
        Dim literal372 As LiteralControl = __BuildControl__control372()
        parser.AddParsedSubObject(literal372)
        Dim totpDefaultTimeStepCtrl As TextBox = __BuildControlTOTPDefaultTimeStep()
        parser.AddParsedSubObject(totpDefaultTimeStepCtrl)
        Dim literal373 As LiteralControl = __BuildControl__control373()
        parser.AddParsedSubObject(literal373)
        Dim hotpLookAheadWindowSizeCtrl As TextBox = __BuildControlHOTPLookAheadWindowSize()
        parser.AddParsedSubObject(hotpLookAheadWindowSizeCtrl)
        Dim literal374 As LiteralControl = __BuildControl__control374()
        parser.AddParsedSubObject(literal374)
        Dim hotpDefaultOTPDigitsCtrl As TextBox = __BuildControlHOTPDefaultOTPDigits()
        parser.AddParsedSubObject(hotpDefaultOTPDigitsCtrl)
        Dim literal375 As LiteralControl = __BuildControl__control375()
        parser.AddParsedSubObject(literal375)
        Dim yubicoAPIUrlCtrl As TextBox = __BuildControlYubicoAPIUrl()
        parser.AddParsedSubObject(yubicoAPIUrlCtrl)
        Dim literal376 As LiteralControl = __BuildControl__control376()
        parser.AddParsedSubObject(literal376)
        Dim yubicoClientIDCtrl As TextBox = __BuildControlYubicoClientID()
        parser.AddParsedSubObject(yubicoClientIDCtrl)
        Dim literal377 As LiteralControl = __BuildControl__control377()
        parser.AddParsedSubObject(literal377)
        Dim yubicoSecretKeyCtrl As TextBox = __BuildControlYubicoSecretKey()
        parser.AddParsedSubObject(yubicoSecretKeyCtrl)
        Dim literal378 As LiteralControl = __BuildControl__control378()
        parser.AddParsedSubObject(literal378)
        Dim toggleYubikeySecretButtonCtrl As ImageButton = __BuildControlToggleYubikeySecretButton()
        parser.AddParsedSubObject(toggleYubikeySecretButtonCtrl)
        Dim literal379 As LiteralControl = __BuildControl__control379()
        parser.AddParsedSubObject(literal379)
        ' The SAML group begins with the name ID radio list and the post-authentication combo box.
        Dim samlNameIDCtrl As RadioButtonList = __BuildControlSAMLNameID()
        parser.AddParsedSubObject(samlNameIDCtrl)
        Dim literal384 As LiteralControl = __BuildControl__control384()
        parser.AddParsedSubObject(literal384)
        Dim postSAMLAuthenticationCtrl As RadComboBox = __BuildControlPostSAMLAuthentication()
        parser.AddParsedSubObject(postSAMLAuthenticationCtrl)
        Dim literal397 As LiteralControl = __BuildControl__control397()
        parser.AddParsedSubObject(literal397)
        ' The SAML, HA SAML and mobile SAML groups each repeat the same six controls in the same
        ' order: certificate, certificate type, IDP target URL, IDP issuer URL, audience
        ' restriction and logout URL.
        Dim samlCertificateCtrl As TextBox = __BuildControlSAMLCertificate()
        parser.AddParsedSubObject(samlCertificateCtrl)
        Dim literal398 As LiteralControl = __BuildControl__control398()
        parser.AddParsedSubObject(literal398)
        Dim samlCertTypeCtrl As RadComboBox = __BuildControlSAMLCertType()
        parser.AddParsedSubObject(samlCertTypeCtrl)
        Dim literal402 As LiteralControl = __BuildControl__control402()
        parser.AddParsedSubObject(literal402)
        Dim samlIDPTargetURLCtrl As TextBox = __BuildControlSAMLIDPTargetURL()
        parser.AddParsedSubObject(samlIDPTargetURLCtrl)
        Dim literal403 As LiteralControl = __BuildControl__control403()
        parser.AddParsedSubObject(literal403)
        Dim samlIDPIssuerURLCtrl As TextBox = __BuildControlSAMLIDPIssuerURL()
        parser.AddParsedSubObject(samlIDPIssuerURLCtrl)
        Dim literal404 As LiteralControl = __BuildControl__control404()
        parser.AddParsedSubObject(literal404)
        Dim samlAudienceRestrictionCtrl As TextBox = __BuildControlSAMLAudienceRestriction()
        parser.AddParsedSubObject(samlAudienceRestrictionCtrl)
        Dim literal405 As LiteralControl = __BuildControl__control405()
        parser.AddParsedSubObject(literal405)
        Dim samlLogoutURLCtrl As TextBox = __BuildControlSAMLLogoutURL()
        parser.AddParsedSubObject(samlLogoutURLCtrl)
        Dim literal406 As LiteralControl = __BuildControl__control406()
        parser.AddParsedSubObject(literal406)
        Dim haSAMLCertificateCtrl As TextBox = __BuildControlHASAMLCertificate()
        parser.AddParsedSubObject(haSAMLCertificateCtrl)
        Dim literal407 As LiteralControl = __BuildControl__control407()
        parser.AddParsedSubObject(literal407)
        Dim haSAMLCertTypeCtrl As RadComboBox = __BuildControlHASAMLCertType()
        parser.AddParsedSubObject(haSAMLCertTypeCtrl)
        Dim literal411 As LiteralControl = __BuildControl__control411()
        parser.AddParsedSubObject(literal411)
        Dim haSAMLIDPTargetURLCtrl As TextBox = __BuildControlHASAMLIDPTargetURL()
        parser.AddParsedSubObject(haSAMLIDPTargetURLCtrl)
        Dim literal412 As LiteralControl = __BuildControl__control412()
        parser.AddParsedSubObject(literal412)
        Dim haSAMLIDPIssuerURLCtrl As TextBox = __BuildControlHASAMLIDPIssuerURL()
        parser.AddParsedSubObject(haSAMLIDPIssuerURLCtrl)
        Dim literal413 As LiteralControl = __BuildControl__control413()
        parser.AddParsedSubObject(literal413)
        Dim haSAMLAudienceRestrictionCtrl As TextBox = __BuildControlHASAMLAudienceRestriction()
        parser.AddParsedSubObject(haSAMLAudienceRestrictionCtrl)
        Dim literal414 As LiteralControl = __BuildControl__control414()
        parser.AddParsedSubObject(literal414)
        Dim haSAMLLogoutURLCtrl As TextBox = __BuildControlHASAMLLogoutURL()
        parser.AddParsedSubObject(haSAMLLogoutURLCtrl)
        Dim literal415 As LiteralControl = __BuildControl__control415()
        parser.AddParsedSubObject(literal415)
        Dim mobileSAMLCertificateCtrl As TextBox = __BuildControlMobileSAMLCertificate()
        parser.AddParsedSubObject(mobileSAMLCertificateCtrl)
        Dim literal416 As LiteralControl = __BuildControl__control416()
        parser.AddParsedSubObject(literal416)
        Dim mobileSAMLCertTypeCtrl As RadComboBox = __BuildControlMobileSAMLCertType()
        parser.AddParsedSubObject(mobileSAMLCertTypeCtrl)
        Dim literal420 As LiteralControl = __BuildControl__control420()
        parser.AddParsedSubObject(literal420)
        Dim mobileSAMLIDPTargetURLCtrl As TextBox = __BuildControlMobileSAMLIDPTargetURL()
        parser.AddParsedSubObject(mobileSAMLIDPTargetURLCtrl)
        Dim literal421 As LiteralControl = __BuildControl__control421()
        parser.AddParsedSubObject(literal421)
        Dim mobileSAMLIDPIssuerURLCtrl As TextBox = __BuildControlMobileSAMLIDPIssuerURL()
        parser.AddParsedSubObject(mobileSAMLIDPIssuerURLCtrl)
        Dim literal422 As LiteralControl = __BuildControl__control422()
        parser.AddParsedSubObject(literal422)
        Dim mobileSAMLAudienceRestrictionCtrl As TextBox = __BuildControlMobileSAMLAudienceRestriction()
        parser.AddParsedSubObject(mobileSAMLAudienceRestrictionCtrl)
        Dim literal423 As LiteralControl = __BuildControl__control423()
        parser.AddParsedSubObject(literal423)
        Dim mobileSAMLLogoutURLCtrl As TextBox = __BuildControlMobileSAMLLogoutURL()
        parser.AddParsedSubObject(mobileSAMLLogoutURLCtrl)
        Dim literal424 As LiteralControl = __BuildControl__control424()
        parser.AddParsedSubObject(literal424)
        ' RADIUS settings follow: server, port, secret, retries, send and receive timeouts, TTL,
        ' the login screen text boxes, then two radio lists.
        Dim radiusServerIPCtrl As TextBox = __BuildControlRADIUSServerIP()
        parser.AddParsedSubObject(radiusServerIPCtrl)
        Dim literal425 As LiteralControl = __BuildControl__control425()
        parser.AddParsedSubObject(literal425)
        Dim radiusServerPortCtrl As TextBox = __BuildControlRADIUSServerPort()
        parser.AddParsedSubObject(radiusServerPortCtrl)
        Dim literal426 As LiteralControl = __BuildControl__control426()
        parser.AddParsedSubObject(literal426)
        Dim radiusSecretCtrl As TextBox = __BuildControlRADIUSSecret()
        parser.AddParsedSubObject(radiusSecretCtrl)
        Dim literal427 As LiteralControl = __BuildControl__control427()
        parser.AddParsedSubObject(literal427)
        Dim radiusRetriesCtrl As TextBox = __BuildControlRADIUSRetries()
        parser.AddParsedSubObject(radiusRetriesCtrl)
        Dim literal428 As LiteralControl = __BuildControl__control428()
        parser.AddParsedSubObject(literal428)
        Dim radiusSendTimeoutCtrl As TextBox = __BuildControlRADIUSSendTimeout()
        parser.AddParsedSubObject(radiusSendTimeoutCtrl)
        Dim literal429 As LiteralControl = __BuildControl__control429()
        parser.AddParsedSubObject(literal429)
        Dim radiusReceiveTimeoutCtrl As TextBox = __BuildControlRADIUSReceiveTimeout()
        parser.AddParsedSubObject(radiusReceiveTimeoutCtrl)
        Dim literal430 As LiteralControl = __BuildControl__control430()
        parser.AddParsedSubObject(literal430)
        Dim radiusTTLCtrl As TextBox = __BuildControlRADIUSTTL()
        parser.AddParsedSubObject(radiusTTLCtrl)
        Dim literal431 As LiteralControl = __BuildControl__control431()
        parser.AddParsedSubObject(literal431)
        Dim radiusLogoDescriptionCtrl As TextBox = __BuildControlRADIUSLogoDescription()
        parser.AddParsedSubObject(radiusLogoDescriptionCtrl)
        Dim literal432 As LiteralControl = __BuildControl__control432()
        parser.AddParsedSubObject(literal432)
        Dim radiusLoginDescriptionCtrl As TextBox = __BuildControlRADIUSLoginDescription()
        parser.AddParsedSubObject(radiusLoginDescriptionCtrl)
        Dim literal433 As LiteralControl = __BuildControl__control433()
        parser.AddParsedSubObject(literal433)
        Dim radiusUsernameLabelCtrl As TextBox = __BuildControlRADIUSUsernameLabel()
        parser.AddParsedSubObject(radiusUsernameLabelCtrl)
        Dim literal434 As LiteralControl = __BuildControl__control434()
        parser.AddParsedSubObject(literal434)
        Dim radiusPasswordLabelCtrl As TextBox = __BuildControlRADIUSPasswordLabel()
        parser.AddParsedSubObject(radiusPasswordLabelCtrl)
        Dim literal435 As LiteralControl = __BuildControl__control435()
        parser.AddParsedSubObject(literal435)
        Dim radiusUsernameReadOnlyCtrl As RadioButtonList = __BuildControlRADIUSUsernameReadOnly()
        parser.AddParsedSubObject(radiusUsernameReadOnlyCtrl)
        Dim literal439 As LiteralControl = __BuildControl__control439()
        parser.AddParsedSubObject(literal439)
        Dim radiusDirectCtrl As RadioButtonList = __BuildControlRADIUSDirect()
        parser.AddParsedSubObject(radiusDirectCtrl)
        Dim literal443 As LiteralControl = __BuildControl__control443()
        parser.AddParsedSubObject(literal443)
        Dim authAnvilURLCtrl As TextBox = __BuildControlAuthAnvilURL()
        parser.AddParsedSubObject(authAnvilURLCtrl)
        Dim literal444 As LiteralControl = __BuildControl__control444()
        parser.AddParsedSubObject(literal444)
        Dim authAnvilSiteIDCtrl As TextBox = __BuildControlAuthAnvilSiteID()
        parser.AddParsedSubObject(authAnvilSiteIDCtrl)
        Dim literal445 As LiteralControl = __BuildControl__control445()
        parser.AddParsedSubObject(literal445)
        Dim authAnvilUsernameAutoPopCtrl As RadioButtonList = __BuildControlAuthAnvilUsernameAutoPop()
        parser.AddParsedSubObject(authAnvilUsernameAutoPopCtrl)
        Dim literal449 As LiteralControl = __BuildControl__control449()
        parser.AddParsedSubObject(literal449)
        Dim authAnvilUsernameReadOnlyCtrl As RadioButtonList = __BuildControlAuthAnvilUsernameReadOnly()
        parser.AddParsedSubObject(authAnvilUsernameReadOnlyCtrl)
        Dim literal453 As LiteralControl = __BuildControl__control453()
        parser.AddParsedSubObject(literal453)
        Dim duoIntegrationKeyCtrl As TextBox = __BuildControlDuoIntegrationKey()
        parser.AddParsedSubObject(duoIntegrationKeyCtrl)
        Dim literal454 As LiteralControl = __BuildControl__control454()
        parser.AddParsedSubObject(literal454)
        Dim duoSecretKeyCtrl As TextBox = __BuildControlDuoSecretKey()
        parser.AddParsedSubObject(duoSecretKeyCtrl)
        Dim literal455 As LiteralControl = __BuildControl__control455()
        parser.AddParsedSubObject(literal455)
        Dim toggleDuoSecretKeyButtonCtrl As ImageButton = __BuildControlToggleDuoSecretKeyButton()
        parser.AddParsedSubObject(toggleDuoSecretKeyButtonCtrl)
        Dim literal456 As LiteralControl = __BuildControl__control456()
        parser.AddParsedSubObject(literal456)
        Dim duoAPIHostNameCtrl As TextBox = __BuildControlDuoAPIHostName()
        parser.AddParsedSubObject(duoAPIHostNameCtrl)
        Dim literal457 As LiteralControl = __BuildControl__control457()
        parser.AddParsedSubObject(literal457)
        Dim duoUsernameReadOnlyCtrl As RadioButtonList = __BuildControlDuoUsernameReadOnly()
        parser.AddParsedSubObject(duoUsernameReadOnlyCtrl)
        Dim literal461 As LiteralControl = __BuildControl__control461()
        parser.AddParsedSubObject(literal461)
        ' The two SafeNet radio lists, the two email pin code boxes and the ScramblePad box built
        ' in this file are added last, each right after the literal that captions it.
        Dim safeNetUsernameAutoPopCtrl As RadioButtonList = __BuildControlSafeNetUsernameAutoPop()
        parser.AddParsedSubObject(safeNetUsernameAutoPopCtrl)
        Dim literal465 As LiteralControl = __BuildControl__control465()
        parser.AddParsedSubObject(literal465)
        Dim safeNetUsernameReadOnlyCtrl As RadioButtonList = __BuildControlSafeNetUsernameReadOnly()
        parser.AddParsedSubObject(safeNetUsernameReadOnlyCtrl)
        Dim literal469 As LiteralControl = __BuildControl__control469()
        parser.AddParsedSubObject(literal469)
        Dim tempPinCodeLengthCtrl As TextBox = __BuildControlTempPinCodeLength()
        parser.AddParsedSubObject(tempPinCodeLengthCtrl)
        Dim literal470 As LiteralControl = __BuildControl__control470()
        parser.AddParsedSubObject(literal470)
        Dim tempPinCodeExpiresCtrl As TextBox = __BuildControlTempPinCodeExpires()
        parser.AddParsedSubObject(tempPinCodeExpiresCtrl)
        Dim literal471 As LiteralControl = __BuildControl__control471()
        parser.AddParsedSubObject(literal471)
        Dim scramblePadMinPinLengthCtrl As TextBox = __BuildControlScramblePadMinPinLength()
        parser.AddParsedSubObject(scramblePadMinPinLengthCtrl)
        ' This literal closes the tags left open by earlier literals. Any new control for this tab
        ' must be inserted before it, after the literal that opens its section.
        Dim literal472 As LiteralControl = __BuildControl__control472()
        parser.AddParsedSubObject(literal472)
        ' The page view's own trace array is recorded only after all of its children have been
        ' added.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 76318
        traceData(3) = 43877
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns markup containing two HTML comments that mark the end of the authentication tab and
    ''' the start of the branding tab. It is not one of AuthenticationPage's children, since the
    ''' assembler stops at __BuildControl__control472.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control473() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Branding Tab -->" & vbCrLf & "                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 120195
        traceData(3) = 132
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the padded div and a fieldset for the build-number display setting, writes its legend
    ''' and bold caption, and leaves both elements open for the controls that follow.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As LiteralControl
        ' The div and fieldset opened here are not closed in this string, so later markup in the
        ' same tab must close them in reverse order: fieldset first, then div.
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        You can specify your Custom Logos and Page Titles for your site." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Show Passwordstate Build Number</legend>" & vbCrLf & vbCrLf & "                           <strong>Show the Build Number at the top of the screen to:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 120381
        traceData(3) = 524
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function
End Class
End Namespace
