' Builds the validators for the numeric and required fields on the system settings admin page,
' along with the whitespace literals that separate them in the output. Each validator builder
' creates one control and stores it in its page field. It then applies the page's stylesheet skin,
' names the target control, hides the inline message and sets the rule, passes the control to
' __PageInspector_SetTraceData and returns it. Numeric fields use one of two patterns: a strict
' positive-integer pattern that also allows a "+" sign and a trailing ".0", or a looser
' digits-only pattern. Regular-expression validators accept empty text, so five fields also get a
' RequiredFieldValidator, and a sixth required check covers SyslogDateFormat alone.
Namespace ASP

    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Checks HBPingRequests against the strict positive-integer pattern. The other strict
        ''' builders differ only in IDs, message and trace arguments, so a change to the pattern or
        ''' the display mode has to be repeated in each of them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator34() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            ' The page field is assigned before any property is set. Page code that reads
            ' RegularExpressionValidator34 therefore gets the same instance that this function
            ' returns.
            Me.RegularExpressionValidator34 = validator
            ' The skin is applied first because stylesheet-theme values act as defaults. The
            ' explicit settings below then override any matching skin property; if this call moved
            ' after them, the skin could overwrite them.
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator34"
            ' ControlToValidate is resolved as a control ID in the same naming container when the
            ' validator checks its properties. If the HBPingRequests box is renamed without
            ' updating this string, validation throws instead of passing.
            validator.ControlToValidate = "HBPingRequests"
            ' With Display None, a failed check draws nothing beside the field. The ErrorMessage
            ' can reach the user only through a ValidationSummary, while Page.IsValid still
            ' becomes False.
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            ' The pattern allows an optional plus, a first digit from 1 to 9, any further digits,
            ' an optional dot, and only zeros after the dot. "12", "+12", "12.00" and "12." pass;
            ' "0", "012", "-3" and "1.5" fail. Empty or blank text is not tested at all and counts
            ' as valid.
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Requests field on the Hosts tab"
            ' The validator is passed to __PageInspector_SetTraceData inside a fixed argument
            ' array before it is returned. The literal builders make the same call but with True
            ' as the last element, where the validators pass False.
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 285605, 317, False})
            Return validator
        End Function

        ''' <summary>
        ''' Returns a line break plus eight spaces, placed between two validator tags so the
        ''' rendered markup keeps its line layout. The literal is created fresh on each call and
        ''' holds no other state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1327() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 285922, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks HBPingTimeout against the strict positive-integer pattern used for
        ''' HBPingRequests.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator35() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator35 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator35"
            validator.ControlToValidate = "HBPingTimeout"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            ' A dot followed by zeros is allowed, so "30.0" passes here and code that reads
            ' HBPingTimeout cannot assume digits only. "30.5" fails because only zeros may follow
            ' the dot.
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Timeout field on the Hosts tab"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 285932, 315, False})
            Return validator
        End Function

        ''' <summary>
        ''' Separates the HBPingTimeout and HBOpenPortTimeout validators in the output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1328() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 286247, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks HBOpenPortTimeout against the strict positive-integer pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator36() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator36 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator36"
            validator.ControlToValidate = "HBOpenPortTimeout"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            ' A leading plus sign is accepted, so "+15" passes this check and reaches the server
            ' with the sign still in the text.
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Heartbeat Open Port Timeout field on the Hosts tab"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 286257, 324, False})
            Return validator
        End Function

        ''' <summary>
        ''' Two line breaks here instead of one leave a blank line in the output before the
        ''' authentication validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1329() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 286581, 12, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks BruteForceAttempts with the strict pattern. Since empty text passes any
        ''' regular-expression validator, RequiredFieldValidator2 targets the same box and each
        ''' reports on its own: an empty box trips only the required check, while "abc" trips only
        ''' this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator39() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator39 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator39"
            validator.ControlToValidate = "BruteForceAttempts"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Brute Force Attempts authentiation setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 286593, 317, False})
            Return validator
        End Function

        ''' <summary>
        ''' Unlike the validator builders, the literal builders keep no field reference, so a
        ''' literal can be reached only through the collection that receives it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1330() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 286910, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks TOTPMaxClockDrift with the strict pattern. The first digit must be 1 to 9, so "0"
        ''' is rejected and the smallest accepted value is 1. Empty input is left to
        ''' RequiredFieldValidator25.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator40() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator40 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator40"
            validator.ControlToValidate = "TOTPMaxClockDrift"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 286920, 298, False})
            Return validator
        End Function

        ''' <summary>
        ''' Same fixed separator as the other single-break literals: one line break and eight
        ''' spaces.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1331() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 287218, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks TOTPDefaultTimeStep and switches to the looser digits-only expression.
        ''' RequiredFieldValidator26 covers empty input for the same box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator41() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator41 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator41"
            validator.ControlToValidate = "TOTPDefaultTimeStep"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            ' The pattern has no anchors, but both in the browser and on the server a
            ' RegularExpressionValidator accepts only a match that starts at index 0 and spans the
            ' whole text. "30" and "030" pass. "+30" and " 30" fail because their match starts at
            ' index 1. "3.5" fails because the match covers only "3". "30s" fails because no word
            ' boundary follows the digits.
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 287228, 284, False})
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1332() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 287512, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks HOTPLookAheadWindowSize with the digits-only form, so unlike the strict fields it
        ''' takes no plus sign and no ".0" suffix. RequiredFieldValidator27 enforces presence.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator42() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator42 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator42"
            validator.ControlToValidate = "HOTPLookAheadWindowSize"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the HOTP Look Ahead Window setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 287522, 296, False})
            Return validator
        End Function

        ''' <summary>
        ''' Separates the HOTP look-ahead and number-of-digits validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1333() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 287818, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks HOTPDefaultOTPDigits with the digits-only pattern. The pattern bounds neither
        ''' length nor value, so "6", "06" and "600" all pass and no range is enforced here.
        ''' RequiredFieldValidator28 covers the empty case.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator43() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator43 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator43"
            validator.ControlToValidate = "HOTPDefaultOTPDigits"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 287828, 292, False})
            Return validator
        End Function

        ''' <summary>
        ''' The double break opens a blank line before the RADIUS validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1334() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 288120, 12, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks RADIUSServerPort with the digits-only pattern. Any run of digits matches, "1812"
        ''' and "70000" alike, so the size of the number is not limited by this validator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator44() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator44 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator44"
            validator.ControlToValidate = "RADIUSServerPort"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the RADIUS Server Port setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 288132, 285, False})
            Return validator
        End Function

        ''' <summary>
        ''' Separates the RADIUS port and retries validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1335() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 288417, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks RADIUSRetries with the digits-only pattern. An empty box is accepted by this
        ''' validator because empty text is never matched against the pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator45() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator45 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator45"
            validator.ControlToValidate = "RADIUSRetries"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the RADIUS Retries setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 288427, 278, False})
            Return validator
        End Function

        ''' <summary>
        ''' Separates the retries and send-timeout validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1336() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 288705, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks RADIUSSendTimeout with the digits-only pattern. Here "5" passes but "5.0" fails,
        ''' whereas the strict heartbeat timeout validators accept "5.0".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator46() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator46 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator46"
            validator.ControlToValidate = "RADIUSSendTimeout"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the RADIUS Send Timeout setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 288715, 287, False})
            Return validator
        End Function

        ''' <summary>
        ''' Separates the send-timeout and receive-timeout validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1337() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289002, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks RADIUSReceiveTimeout with the digits-only pattern. The text is not trimmed before
        ''' matching, so " 5" fails because its match does not start at index 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator47() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator47 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator47"
            validator.ControlToValidate = "RADIUSReceiveTimeout"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the RADIUS Receive Timeout setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 289012, 293, False})
            Return validator
        End Function

        ''' <summary>
        ''' Separates the receive-timeout and TTL validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1338() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289305, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks RADIUSTTL with the same digits-only rule as the other RADIUS fields: digits only,
        ''' no sign, no decimal point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator48() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator48 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator48"
            validator.ControlToValidate = "RADIUSTTL"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "\b\d+\b"
            validator.ErrorMessage = "Please enter a positive integer value for the RADIUS TTL setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 289315, 270, False})
            Return validator
        End Function

        ''' <summary>
        ''' Separates the RADIUS group from the purge-history validator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1339() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289585, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Checks PurgeDiscoveryHistory and returns to the strict pattern. "7" and "7.000" both
        ''' pass, while "0" and "07" fail on the first-digit rule.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRegularExpressionValidator52() As Global.System.Web.UI.WebControls.RegularExpressionValidator
            Dim validator As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
            Me.RegularExpressionValidator52 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RegularExpressionValidator52"
            validator.ControlToValidate = "PurgeDiscoveryHistory"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            validator.ErrorMessage = "Please enter a positive integer value for the Purge Discovery Job History setting"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 289595, 313, False})
            Return validator
        End Function

        ''' <summary>
        ''' The double break separates the format validators from the required-field group that
        ''' follows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1340() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289908, 12, True})
            Return literal
        End Function

        ''' <summary>
        ''' A RequiredFieldValidator fails when the trimmed text equals its InitialValue, which is
        ''' empty by default, so "" and "   " both fail. Any non-blank text passes, and its format
        ''' is left to RegularExpressionValidator39.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator2() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator2 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator2"
            validator.ControlToValidate = "BruteForceAttempts"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ErrorMessage = "Brute Force Attempts authentiation is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 289920, 225, False})
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1341() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290145, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Requires TOTPMaxClockDrift to be filled in. Together with RegularExpressionValidator40,
        ''' the accepted text is exactly the non-blank strict positive integers, such as "3" or
        ''' "3.0".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator25() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator25 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator25"
            validator.ControlToValidate = "TOTPMaxClockDrift"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ErrorMessage = "TOTP Clock Drift is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 290155, 207, False})
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1342() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290362, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Requires TOTPDefaultTimeStep to be filled in. Combined with
        ''' RegularExpressionValidator41, the box must hold a non-empty string of digits only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator26() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator26 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator26"
            validator.ControlToValidate = "TOTPDefaultTimeStep"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ErrorMessage = "TOTP Time Step is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 290372, 207, False})
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1343() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290579, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Requires HOTPLookAheadWindowSize to be filled in. It pairs with
        ''' RegularExpressionValidator42 so that blank input, which that validator passes, is still
        ''' rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator27() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator27 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator27"
            validator.ControlToValidate = "HOTPLookAheadWindowSize"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ErrorMessage = "HOTP Look Ahead Window is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 290589, 219, False})
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1344() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290808, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Requires HOTPDefaultOTPDigits to be filled in. It pairs with
        ''' RegularExpressionValidator43, and for empty input only this validator's message is
        ''' raised.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator28() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator28 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator28"
            validator.ControlToValidate = "HOTPDefaultOTPDigits"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ErrorMessage = "HOTP Number of Digits is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 290818, 215, False})
            Return validator
        End Function

        ''' <summary>
        ''' Last separator, between the HOTP digits and syslog date format required checks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control1345() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 291033, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Only presence is checked for SyslogDateFormat. Any non-blank text, even "x", passes
        ''' because no pattern validator built here targets this control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRequiredFieldValidator29() As Global.System.Web.UI.WebControls.RequiredFieldValidator
            Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
            Me.RequiredFieldValidator29 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator29"
            validator.ControlToValidate = "SyslogDateFormat"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ErrorMessage = "Syslog Date Format is a required field"
            Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 291043, 208, False})
            Return validator
        End Function

    End Class
End Namespace
