' Builds the first part of the Authentication tab. This covers a General Authentication fieldset
' with the login method combo box, six radio lists, a password strength box and lockout boxes,
' then One-Time Password and YubiKey tables, then the SAML2 and High Availability SAML2 fields.
' Literal builders carry the static HTML and open or close the fieldsets, tables and cells that
' the controls sit in, so each literal pairs with its neighbours. Control builders create the
' control, store it in its page field, apply the style sheet skin, set the ID and properties, and
' fill items from shared item builders. The inherited settings page saves and restores each
' control's value under its ID.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ' First part of the Authentication tab, up to the High Availability SAML2 settings.

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As LiteralControl
        ' Opens a padded div and the General Authentication Settings fieldset, whose inner div and
        ' fieldset stay open until __BuildControl__control371 closes them. The closing label
        ' introduces the AuthenticationOption combo box.
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf &
            "                    Please specify appropriate authentication settings below." & vbCrLf &
            "                    <br /><br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">General Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            <strong>Use the following authentication method when users log in:</strong>" &
            vbCrLf & "                            <br />" & vbCrLf & "                            ")
        ' Like every __PageInspector_SetTraceData call here, this reaches the inherited empty
        ' handler, so its arguments change nothing the page renders or saves.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76378, 571, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As RadComboBoxItem
        ' Each call makes a fresh item, so each list that calls this builder holds its own
        ' instance, and choosing it in one list does not choose it in another.
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Passthrough AD Authentication"
        ' The settings file holds the value, not the text. With Passthrough chosen, SettingValue
        ' returns "0" from AuthenticationOption, and a stored "0" makes ApplySetting select this
        ' item on the next first load.
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 77194, 89, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD Authentication"
        ' Value "1" is used in both AuthenticationOption and HideAuthenticationOptions, so the
        ' same number in either stored setting refers to this option.
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 77325, 84, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ScramblePad Authentication"
        ' Value "23" sits thirteenth in AuthenticationOption and also appears in
        ' HideAuthenticationOptions and PostSAMLAuthentication. Values do not depend on list
        ' position, so inserting an item elsewhere leaves stored values valid.
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 78691, 87, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and ScramblePad Authentication"
        ' Value "24". Of the three combo lists in this file, only AuthenticationOption includes
        ' this item.
        item.Value = "24"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 80000, 94, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills AuthenticationOption with 24 items in display order. Values are not in numeric order:
    ''' "23" comes thirteenth and "24" twenty-third. Selection must therefore go by value, as
    ''' ApplySetting does, not by index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control303(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control304())
        __ctrl.Add(Me.__BuildControl__control305())
        __ctrl.Add(Me.__BuildControl__control766())
        __ctrl.Add(Me.__BuildControl__control767())
        __ctrl.Add(Me.__BuildControl__control768())
        __ctrl.Add(Me.__BuildControl__control769())
        __ctrl.Add(Me.__BuildControl__control770())
        __ctrl.Add(Me.__BuildControl__control771())
        __ctrl.Add(Me.__BuildControl__control772())
        __ctrl.Add(Me.__BuildControl__control773())
        __ctrl.Add(Me.__BuildControl__control774())
        __ctrl.Add(Me.__BuildControl__control775())
        __ctrl.Add(Me.__BuildControl__control316())
        __ctrl.Add(Me.__BuildControl__control777())
        __ctrl.Add(Me.__BuildControl__control778())
        __ctrl.Add(Me.__BuildControl__control779())
        __ctrl.Add(Me.__BuildControl__control780())
        __ctrl.Add(Me.__BuildControl__control781())
        __ctrl.Add(Me.__BuildControl__control782())
        __ctrl.Add(Me.__BuildControl__control783())
        __ctrl.Add(Me.__BuildControl__control784())
        __ctrl.Add(Me.__BuildControl__control785())
        __ctrl.Add(Me.__BuildControl__control326())
        __ctrl.Add(Me.__BuildControl__control786())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOption() As RadComboBox
        Dim ctrl As New RadComboBox()
        AuthenticationOption = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "AuthenticationOption" because RadComboBox is one of SettingControls'
        ' types; SettingValue reads its SelectedValue, and ApplySetting sets it back.
        ctrl.ID = "AuthenticationOption"
        ctrl.Skin = "Metro"
        ' With CausesValidation off, a postback from this box does not run the page's validators,
        ' so changing the method never triggers validation messages by itself.
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(330, UnitType.Pixel)
        ' MaxHeight limits the drop-down to 300 pixels, so the 24 items scroll instead of running
        ' down the page.
        ctrl.MaxHeight = New Unit(300, UnitType.Pixel)
        ' The style is set as a plain attribute, giving 5 pixels of padding above the box; no
        ' other combo box in this file gets one.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' The items are added while the control tree is built, before Page_Load, so they already
        ' exist when ApplySetting sets SelectedValue from the stored setting.
        Me.__BuildControl__control303(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76949, 3370, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control328() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>When using Manual AD Authentication, auto-populate the UserID field on the login screen:</strong>" &
            vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80319, 251, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoPopManualUserID() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AutoPopManualUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' A RadioButtonList is a ListControl, so SaveSettings stores its SelectedValue, and
        ' ApplySetting clears the selection and then picks the item with the stored value. A
        ' stored value that matches no item leaves no button chosen.
        ctrl.ID = "AutoPopManualUserID"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Items come from __BuildControl__control808, unlike the next five lists, which share
        ' __BuildControl__control1027.
        Me.__BuildControl__control808(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80570, 328, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Show the list of Domains on the login screens:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80898, 209, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowDomainsLoginScreens() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ShowDomainsLoginScreens = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "ShowDomainsLoginScreens" as the chosen item's value.
        ctrl.ID = "ShowDomainsLoginScreens"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' __BuildControl__control1027 fills ShowDomainsLoginScreens, TwoStepADAuthentication,
        ' AuthDisableADUserID, DisableFormsPasswordResets and Hide2FASecrets. Changing its item
        ' values changes what all five store, and their existing stored values would no longer
        ' match.
        Me.__BuildControl__control1027(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81107, 332, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Enable Two-Step Active Directory Authentication:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81439, 211, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTwoStepADAuthentication() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        TwoStepADAuthentication = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "TwoStepADAuthentication", with the same item set and the same restore rule
        ' as the list above.
        ctrl.ID = "TwoStepADAuthentication"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control1027(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81650, 332, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Disable the AD UserID field on the login screens:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81982, 212, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthDisableADUserID() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AuthDisableADUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "AuthDisableADUserID"; if nothing is stored yet, the first load leaves the
        ' list's default selection as the item builder set it.
        ctrl.ID = "AuthDisableADUserID"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control1027(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82194, 328, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Disable password resets for Forms-based accounts:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82522, 212, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDisableFormsPasswordResets() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        DisableFormsPasswordResets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "DisableFormsPasswordResets" as the chosen item's value.
        ctrl.ID = "DisableFormsPasswordResets"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control1027(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82734, 335, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Hide Two-Factor Authentication secrets:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83069, 202, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHide2FASecrets() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Hide2FASecrets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "Hide2FASecrets" as the chosen item's value.
        ctrl.ID = "Hide2FASecrets"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control1027(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83271, 323, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Password Strength Policy for Forms-based account passwords:</strong>" &
            vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83594, 222, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthComboBox() As RadComboBox
        Dim ctrl As New RadComboBox()
        PasswordStrengthComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' This builder adds no items to the combo box, and unlike the other combo boxes here it
        ' keeps the default CausesValidation.
        ctrl.ID = "PasswordStrengthComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(225, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83816, 115, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Protect against brute force dictionary authentication attempts by locking out the user account after the following number of failed login attempts:</strong>" &
            vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83931, 310, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBruteForceAttempts() As TextBox
        Dim ctrl As New TextBox()
        BruteForceAttempts = ctrl
        ' ApplyStyleSheetSkin runs before any property is set, so the explicit MaxLength, Width
        ' and Text below override what the skin gives. The same order holds in every builder here.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BruteForceAttempts"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170, UnitType.Pixel)
        ' Text starts empty. On the first request Page_Load puts any stored value in, and on a
        ' postback the posted text replaces it, so this empty default shows only when nothing is
        ' stored.
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84241, 104, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control354() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Failed AD Login Pause:</strong>&nbsp;(pause for the following number of seconds after a failed Active Directory login attempt)" &
            vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84345, 280, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPauseADLoginError() As TextBox
        Dim ctrl As New TextBox()
        PauseADLoginError = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Same setup as BruteForceAttempts: a 100-character browser limit, 170 pixels wide, and
        ' empty until a stored or posted value fills it.
        ctrl.ID = "PauseADLoginError"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84625, 103, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Hide the following Authentication Option from users:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84728, 215, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "None"
        ' "-1" is what HideAuthenticationOptions and PostSAMLAuthentication store when None is
        ' chosen; both lists put this item first.
        item.Value = "-1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 85167, 65, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills HideAuthenticationOptions with None first and then 13 of the AuthenticationOption item
    ''' builders, 14 items in all. It leaves out the Passthrough item from
    ''' __BuildControl__control304, the item from __BuildControl__control326, and
    ''' __BuildControl__control777 to __BuildControl__control785.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control356(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control357())
        __ctrl.Add(Me.__BuildControl__control305())
        __ctrl.Add(Me.__BuildControl__control766())
        __ctrl.Add(Me.__BuildControl__control767())
        __ctrl.Add(Me.__BuildControl__control768())
        __ctrl.Add(Me.__BuildControl__control769())
        __ctrl.Add(Me.__BuildControl__control770())
        __ctrl.Add(Me.__BuildControl__control771())
        __ctrl.Add(Me.__BuildControl__control772())
        __ctrl.Add(Me.__BuildControl__control773())
        __ctrl.Add(Me.__BuildControl__control774())
        __ctrl.Add(Me.__BuildControl__control775())
        __ctrl.Add(Me.__BuildControl__control316())
        __ctrl.Add(Me.__BuildControl__control786())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHideAuthenticationOptions() As RadComboBox
        Dim ctrl As New RadComboBox()
        HideAuthenticationOptions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "HideAuthenticationOptions". As with the other combo boxes, the items are
        ' in place before Page_Load, so the stored value can be selected.
        ctrl.ID = "HideAuthenticationOptions"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(330, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(300, UnitType.Pixel)
        Me.__BuildControl__control356(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84943, 2009, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control371() As LiteralControl
        ' Closes the General Authentication inner div and fieldset, opens the One-Time Password
        ' fieldset, and opens a table whose label cells are 230 pixels wide. It ends inside an
        ' open cell, which the text box fills and __BuildControl__control372 closes.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                        </div>" &
            vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">One-Time Password Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify the settings used for TOTP (time-based) and HOTP (counter-based) One-Time Passwords below." &
            vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 230px;""><strong>TOTP Clock Drift</strong>&nbsp;:&nbsp;</td>" &
            vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86952, 789, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTOTPMaxClockDrift() As TextBox
        Dim ctrl As New TextBox()
        TOTPMaxClockDrift = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "TOTPMaxClockDrift". Like the other three boxes in this table, it is 70
        ' pixels wide with a 100-character browser limit.
        ctrl.ID = "TOTPMaxClockDrift"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(70, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87741, 102, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control372() As LiteralControl
        ' Closes the drift row and opens the TOTP Time Step row, again ending inside an open cell
        ' for the next box.
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" &
            vbCrLf &
            "                                    <td style=""width: 230px;""><strong>TOTP Time Step</strong>&nbsp;:&nbsp;</td>" &
            vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87843, 237, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTOTPDefaultTimeStep() As TextBox
        Dim ctrl As New TextBox()
        TOTPDefaultTimeStep = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "TOTPDefaultTimeStep". The page keeps the value as text and does not check
        ' here that it is a number.
        ctrl.ID = "TOTPDefaultTimeStep"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(70, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88080, 104, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control373() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" &
            vbCrLf &
            "                                    <td style=""width: 230px;""><strong>HOTP Look Ahead Window</strong>&nbsp;:&nbsp;</td>" &
            vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88184, 245, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHOTPLookAheadWindowSize() As TextBox
        Dim ctrl As New TextBox()
        HOTPLookAheadWindowSize = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "HOTPLookAheadWindowSize", restored on the first request like the other
        ' boxes in this table.
        ctrl.ID = "HOTPLookAheadWindowSize"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(70, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88429, 108, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control374() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" &
            vbCrLf &
            "                                    <td style=""width: 230px;""><strong>HOTP Number of Digits</strong>&nbsp;:&nbsp;</td>" &
            vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88537, 244, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHOTPDefaultOTPDigits() As TextBox
        Dim ctrl As New TextBox()
        HOTPDefaultOTPDigits = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "HOTPDefaultOTPDigits"; an empty box is saved as an empty string.
        ctrl.ID = "HOTPDefaultOTPDigits"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(70, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88781, 105, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As LiteralControl
        ' Closes the One-Time Password table, div and fieldset, then opens the YubiKey fieldset
        ' and a table with 110-pixel label cells, leaving the API URL cell open.
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" &
            vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">YubiKey Two-Factor Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Enter your Yubico API settings below." & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 110px;""><strong>API URL</strong>&nbsp;:&nbsp;</td>" &
            vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88886, 789, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlYubicoAPIUrl() As TextBox
        Dim ctrl As New TextBox()
        YubicoAPIUrl = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "YubicoAPIUrl"
        ' MaxLength is 1000 rather than 100, leaving room for a long URL; the SAML URL boxes use
        ' the same wider limit.
        ctrl.MaxLength = 1000
        ctrl.Width = New Unit(300, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89675, 99, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control376() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" &
            vbCrLf &
            "                                    <td style=""width: 110px;""><strong>Client ID</strong>&nbsp;:&nbsp;</td>" &
            vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89774, 232, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlYubicoClientID() As TextBox
        Dim ctrl As New TextBox()
        YubicoClientID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "YubicoClientID" as plain text, not in password mode like the secret below
        ' it.
        ctrl.ID = "YubicoClientID"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(300, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90006, 100, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" &
            vbCrLf &
            "                                    <td style=""width: 110px;""><strong>Secret Key</strong>&nbsp;:&nbsp;</td>" &
            vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90106, 233, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlYubicoSecretKey() As TextBox
        Dim ctrl As New TextBox()
        ' ToggleYubikeySecretButton_Click hands this page field to ToggleVisibility, which
        ' switches the box between password and single-line mode while keeping its value.
        YubicoSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "YubicoSecretKey"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(300, UnitType.Pixel)
        ' A password box does not write its Text into the rendered value, so it posts back empty
        ' unless the user types in it, and SecretText then keeps the stored secret. For example,
        ' with "abc" stored, a Save without typing posts "" and "abc" is written again, while
        ' typing "xyz" writes "xyz".
        ctrl.TextMode = TextBoxMode.Password
        ctrl.Text = ""
        ' AutoCompleteType.Disabled and the explicit autocomplete="off" attribute both ask the
        ' browser not to offer or fill saved entries for this box.
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90339, 168, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As LiteralControl
        ' Whitespace only, so the toggle button renders a space apart from the secret box in the
        ' same cell.
        Dim ctrl As New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90507, 42, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlToggleYubikeySecretButton() As ImageButton
        Dim ctrl As New ImageButton()
        ' Assigning this field is how the inherited page's Handles clause attaches
        ' ToggleYubikeySecretButton_Click to this button.
        ToggleYubikeySecretButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ToggleYubikeySecretButton"
        ' The "~/" path resolves against the page path that the base page's constructor sets.
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "Click to toggle visibility"
        ' With CausesValidation off, toggling the secret's visibility posts back without running
        ' validators, so the toggle works even when the rest of the form would fail validation.
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90549, 181, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As LiteralControl
        ' Closes the YubiKey table, div and fieldset, opens the SAML2 fieldset, and labels the
        ' SAMLNameID radio list.
        Dim ctrl As New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" &
            vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                            <br />" &
            vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">SAML2 Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for your SAML2 Provider below.<br /><br />" & vbCrLf &
            vbCrLf &
            "                            <strong>The SAML2 NameID sent by your Provider holds the user's:</strong>" &
            vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90730, 731, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As ListItem
        ' ListItem is not a Control, so this builder applies no skin and makes no trace call.
        ' Selected makes UserPrincipalName the default, which stands only while no SAMLNameID
        ' value is stored, because ApplySetting clears the selection before picking the stored
        ' value.
        Dim item As New ListItem()
        item.Value = "UserPrincipalName"
        item.Selected = True
        item.Text = "UserPrincipalName"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As ListItem
        Dim item As New ListItem()
        ' The stored value is "EmailAddress", not the displayed "Email Address"; a stored setting
        ' must match the value exactly for FindByValue to select it.
        item.Value = "EmailAddress"
        item.Text = "Email Address"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As ListItem
        Dim item As New ListItem()
        item.Value = "UserID"
        item.Text = "UserID"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control380(ByVal __ctrl As ListItemCollection)
        ' The order here is the order of the buttons; each item is created fresh for this one
        ' list.
        __ctrl.Add(Me.__BuildControl__control381())
        __ctrl.Add(Me.__BuildControl__control382())
        __ctrl.Add(Me.__BuildControl__control383())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSAMLNameID() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        SAMLNameID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "SAMLNameID" as the selected item's value, for example "UserID" when the
        ' third button is chosen.
        ctrl.ID = "SAMLNameID"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control380(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91461, 452, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>After SAML2 Authentication, also require the following authentication:</strong>" &
            vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91913, 233, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills PostSAMLAuthentication with None and ten AuthenticationOption item builders, 11 items
    ''' in all. Compared with HideAuthenticationOptions, it leaves out the Manual AD item from
    ''' __BuildControl__control305, plus __BuildControl__control766 and __BuildControl__control786.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control385(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control357())
        __ctrl.Add(Me.__BuildControl__control767())
        __ctrl.Add(Me.__BuildControl__control768())
        __ctrl.Add(Me.__BuildControl__control769())
        __ctrl.Add(Me.__BuildControl__control770())
        __ctrl.Add(Me.__BuildControl__control771())
        __ctrl.Add(Me.__BuildControl__control772())
        __ctrl.Add(Me.__BuildControl__control773())
        __ctrl.Add(Me.__BuildControl__control774())
        __ctrl.Add(Me.__BuildControl__control775())
        __ctrl.Add(Me.__BuildControl__control316())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPostSAMLAuthentication() As RadComboBox
        Dim ctrl As New RadComboBox()
        PostSAMLAuthentication = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "PostSAMLAuthentication". A value stored from an item this list lacks, such
        ' as "1", matches nothing here.
        ctrl.ID = "PostSAMLAuthentication"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(330, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(300, UnitType.Pixel)
        Me.__BuildControl__control385(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92146, 1626, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control397() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>X.509 Certificate:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93772, 181, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSAMLCertificate() As TextBox
        Dim ctrl As New TextBox()
        SAMLCertificate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLCertificate"
        ' MultiLine renders a textarea. The inherited page's writer renders without indentation,
        ' so the certificate posts back without added tabs; no MaxLength is set, so this box puts
        ' no length limit on it.
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 7
        ctrl.Width = New Unit(750, UnitType.Pixel)
        ctrl.Text = ""
        ' overflow-y auto shows a vertical scrollbar only when the text runs past the box's seven
        ' rows.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93953, 141, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control398() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            " &
            vbCrLf & "                            <strong>Certificate Type</strong><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94094, 173, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSAMLCertType() As RadComboBox
        Dim ctrl As New RadComboBox()
        SAMLCertType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLCertType"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(145, UnitType.Pixel)
        ' SAMLCertType and HASAMLCertType both take their items from __BuildControl__control417,
        ' so the main and High Availability settings choose from the same values.
        Me.__BuildControl__control417(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94267, 450, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control402() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" &
            vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94717, 172, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSAMLIDPTargetURL() As TextBox
        Dim ctrl As New TextBox()
        SAMLIDPTargetURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "SAMLIDPTargetURL", with the 1000-character browser limit used for URLs.
        ctrl.ID = "SAMLIDPTargetURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Unit(750, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94889, 103, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control403() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" &
            vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94992, 174, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSAMLIDPIssuerURL() As TextBox
        Dim ctrl As New TextBox()
        SAMLIDPIssuerURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "SAMLIDPIssuerURL"; the page keeps it as text and does not check its form
        ' here.
        ctrl.ID = "SAMLIDPIssuerURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Unit(750, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95166, 103, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control404() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" &
            vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95269, 214, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSAMLAudienceRestriction() As TextBox
        Dim ctrl As New TextBox()
        SAMLAudienceRestriction = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLAudienceRestriction"
        ' Audience Restriction keeps the 100-character limit of the short boxes, not the 1000 of
        ' the URL boxes beside it.
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(750, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95483, 109, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control405() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Logout URL:</strong> (You will be redirected to this URL when you log out of Passwordstate)" &
            vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95592, 241, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSAMLLogoutURL() As TextBox
        Dim ctrl As New TextBox()
        SAMLLogoutURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "SAMLLogoutURL", with the same 1000-character limit as the other URL boxes.
        ctrl.ID = "SAMLLogoutURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Unit(750, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95833, 100, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control406() As LiteralControl
        ' Closes the SAML2 fieldset and opens the High Availability fieldset. Its fields repeat
        ' the SAML2 ones under IDs prefixed "HA", so each has its own entry in the settings file,
        ' and both sets are written on every Save.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf & "                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">High Availability SAML2 Authentication Settings</legend>" &
            vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for your SAML2 Provider below for the High Availability instance.<br /><br />" &
            vbCrLf & "                            " & vbCrLf &
            "                            <strong>X.509 Certificate:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95933, 676, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLCertificate() As TextBox
        Dim ctrl As New TextBox()
        HASAMLCertificate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Same textarea setup as SAMLCertificate, stored separately under "HASAMLCertificate".
        ctrl.ID = "HASAMLCertificate"
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 7
        ctrl.Width = New Unit(750, UnitType.Pixel)
        ctrl.Text = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96609, 143, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control407() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            " &
            vbCrLf & "                            <strong>Certificate Type</strong><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96752, 173, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLCertType() As RadComboBox
        Dim ctrl As New RadComboBox()
        HASAMLCertType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HASAMLCertType"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(145, UnitType.Pixel)
        ' Same item builder as SAMLCertType, so both certificate type lists store values from one
        ' set.
        Me.__BuildControl__control417(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96925, 452, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control411() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" &
            vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97377, 172, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLIDPTargetURL() As TextBox
        Dim ctrl As New TextBox()
        HASAMLIDPTargetURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "HASAMLIDPTargetURL", apart from the main target URL.
        ctrl.ID = "HASAMLIDPTargetURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Unit(750, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97549, 105, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control412() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" &
            vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97654, 174, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLIDPIssuerURL() As TextBox
        Dim ctrl As New TextBox()
        HASAMLIDPIssuerURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Stored under "HASAMLIDPIssuerURL", apart from the main issuer URL.
        ctrl.ID = "HASAMLIDPIssuerURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Unit(750, UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97828, 105, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control413() As LiteralControl
        ' The High Availability copy of the Audience Restriction label, with the same text as the
        ' main one.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" &
            vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97933, 214, True})
        Return ctrl
    End Function

End Class
End Namespace
