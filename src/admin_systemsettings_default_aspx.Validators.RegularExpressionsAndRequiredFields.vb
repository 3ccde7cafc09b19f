' Builds the number and required-field validators for the system settings admin page, one private
' function per control, along with the whitespace literals that sit between them. Each validator
' function creates the control, stores it in a page field of the same name, applies the theme
' skin, then points it at an input by ID string and sets its pattern and message. Two regex
' patterns are in use: a strict one that rejects zero and leading zeros, and a looser digits-only
' one that accepts zero. ManagedHostOfflineDays and UnmanagedHostOfflineDays get both a required
' check and a pattern check, because a pattern check alone lets blank input through. Every
' function returns its new control to the caller, which decides where it goes in the page.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode marks the builder as non-user code, so with Just My Code enabled the
    ''' debugger steps over it; breakpoints for validation logic belong in code-behind or event
    ''' handlers instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator27() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        ' The field is assigned before any property is set, so the page field and the returned
        ' control are the same instance; code-behind that reads RegularExpressionValidator27 sees
        ' the settings made below.
        Me.RegularExpressionValidator27 = ctrl
        ' The skin is applied first so that the explicit property assignments that follow win over
        ' any value the page's stylesheet theme sets for validators; moving this call after them
        ' would let the skin overwrite ID-independent settings such as Display.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator27"
        ' ControlToValidate is only an ID string, resolved when the validator checks or renders;
        ' if no control with this ID exists in the same naming container, ASP.NET throws an
        ' HttpException, so renaming the input in markup requires changing this string too.
        ctrl.ControlToValidate = "MobileBrutForceAttempts"
        ' With Display set to None the validator takes no space and shows no inline text; a
        ' failure still sets IsValid to false and the ErrorMessage only becomes visible through
        ' something that gathers page errors, such as a ValidationSummary.
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' Optional plus, first digit 1 to 9, more digits, optional dot, then only zeros. Traces:
        ' "5", "+12", "40." and "10.00" pass; "0", "007", "3.5" and "-4" fail; " 5" fails because
        ' of the anchors. Blank or whitespace-only input skips the check entirely and counts as
        ' valid.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ' The message names the tab because Display is None, so the text is the only way a user
        ' can find which field failed on a multi-tab page.
        ctrl.ErrorMessage = "Please enter a positive integer value for the Mobile Client Brute Force field on the Mobile Access Options tab"
        ' Hands the new control and a fixed set of values to __PageInspector_SetTraceData before
        ' returning; the array's element order and types are kept identical across every builder
        ' here, so copy the shape exactly when adding a control.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 279776, 344, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns a LiteralControl holding a line break plus indentation, the markup whitespace
    ''' between two validators; dropping it changes only the rendered HTML spacing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1308() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 280120, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator28() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator28 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator28"
        ' Same strict pattern as above, so a retry count of 0 is rejected here while "3" or "3.0"
        ' passes.
        ctrl.ControlToValidate = "PasswordGenComplianceRetries"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Password Generator Compliance Retries field on the Miscellaneous tab"
        ' The boolean in the trace array is False for validators and True for literals throughout
        ' this file.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 280130, 353, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1309() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 280483, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator29() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator29 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator29"
        ' DelayPasswordResetTasks uses the strict pattern, so the smallest accepted delay is 1;
        ' whitespace-only input still passes because no required validator for this field appears
        ' here.
        ctrl.ControlToValidate = "DelayPasswordResetTasks"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Delay Password Reset Tasks field on the Password Reset Options tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 280493, 346, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1310() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 280839, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator53() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator53 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator53"
        ' PurgeFailedResetHistory follows the same rules: positive whole numbers, optionally with
        ' a trailing dot and zeros, no upper bound on the digit count.
        ctrl.ControlToValidate = "PurgeFailedResetHistory"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Purge Historic Failed Reset field on the Password Reset Options tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 280849, 347, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1311() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 281196, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator30() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator30 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator30"
        ctrl.ControlToValidate = "SecurityGroupSyncPause"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' Word-boundary digits pattern. ASP.NET only counts a regex match as valid when it starts
        ' at index 0 and spans the whole value, so this effectively means digits only. Traces:
        ' "0", "007" and "250" pass; "+5", "2.0", "12 34" and " 5" fail. Unlike the strict
        ' pattern, zero is accepted.
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the pause between synchronizing Security Groups"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 281206, 308, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1312() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 281514, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator31() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator31"
        ' PingPacketSize must be at least 1 under the strict pattern; the regex imposes no
        ' maximum, so any length of digits passes here.
        ctrl.ControlToValidate = "PingPacketSize"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Ping Packet Size field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 281524, 293, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1313() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 281817, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator37() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator37 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator37"
        ctrl.ControlToValidate = "OpenTimeout"
        ' OpenTimeout and OperationTimeout below use the strict pattern, so a timeout of 0 fails;
        ' values such as "30." are accepted and arrive with the trailing dot intact.
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the establishing a connection to Host field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 281827, 307, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1314() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 282134, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator38() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator38 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator38"
        ctrl.ControlToValidate = "OperationTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the maximum time that any operation can run field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 282144, 318, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1315() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 282462, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator49() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator49 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator49"
        ' HeaderColumnPadding also rejects 0, so a padding of zero cannot be entered through this
        ' field while the validator is active.
        ctrl.ControlToValidate = "HeaderColumnPadding"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the bottom padding for labels next to the main logo"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 282472, 323, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1316() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 282795, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator50() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator50 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator50"
        ' AuditArchiveActiveRows uses the digits-only pattern, so "0" passes and very long digit
        ' strings pass as well, since neither the pattern nor the validator caps the length.
        ctrl.ControlToValidate = "AuditArchiveActiveRows"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the number of active auditing data records to keep"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 282805, 311, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1317() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283116, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator51() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator51 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator51"
        ' PauseADLoginError follows the digits-only rule, the same as SecurityGroupSyncPause: "0"
        ' is accepted, a leading plus or a decimal point is not.
        ctrl.ControlToValidate = "PauseADLoginError"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Failed AD Login Pause field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283126, 287, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1318() As Global.System.Web.UI.LiteralControl
        ' Two line breaks each followed by indentation, matching a blank line in the markup before
        ' the required-field validators begin.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283413, 20, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' A RequiredFieldValidator has no pattern; it fails when the input's value, after trimming
    ''' whitespace, equals its InitialValue, which is empty because none is set, so blank or
    ''' space-only input fails.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator4() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator4"
        ' ManagedHostOfflineDays is also checked by RegularExpressionValidator32 further down;
        ' this validator catches the blank case the pattern check lets through, and together they
        ' require a positive whole number.
        ctrl.ControlToValidate = "ManagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Managed Host Offline Days is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283433, 245, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1319() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283678, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator5() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator5"
        ' Paired with RegularExpressionValidator33 for UnmanagedHostOfflineDays in the same way:
        ' blank fails here, "0" or "abc" fails there.
        ctrl.ControlToValidate = "UnmanagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Unmanaged Host Offline Days is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283688, 249, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1320() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283937, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator21() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator21"
        ' HBPingRequests, HBPingTimeout and HBOpenPortTimeout only get required checks in this
        ' group, so any non-blank text, including "abc" or "-1", satisfies these validators.
        ctrl.ControlToValidate = "HBPingRequests"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Ping Requests is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283947, 236, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1321() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284183, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator22() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator22 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator22"
        ctrl.ControlToValidate = "HBPingTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Ping Timeout is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284193, 234, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1322() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284427, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator23() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator23"
        ctrl.ControlToValidate = "HBOpenPortTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Open Port Timeout is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284437, 243, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1323() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284680, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator24() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator24 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator24"
        ' PrivatePasswordListTitle only needs some non-blank text; its message names no tab,
        ' unlike the host field messages.
        ctrl.ControlToValidate = "PrivatePasswordListTitle"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Private Password List Title is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284690, 225, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1324() As Global.System.Web.UI.LiteralControl
        ' A double line break then indentation, separating the required-field group from the regex
        ' validators that follow.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284915, 12, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator32() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator32 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator32"
        ' Second check on ManagedHostOfflineDays: "0", "-2" and "1.5" fail here, while blank
        ' passes here and is caught by RequiredFieldValidator4, so both must stay for the field to
        ' require a value of at least 1.
        ctrl.ControlToValidate = "ManagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Managed Host Offline Days field on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284927, 327, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1325() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285254, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator33() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator33"
        ' Second check on UnmanagedHostOfflineDays, relying on RequiredFieldValidator5 for the
        ' blank case; with both active, "+7" and "7.00" are accepted.
        ctrl.ControlToValidate = "UnmanagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Unmanaged Host Offline Days field on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285264, 331, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1326() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285595, 10, True})
        Return ctrl
    End Function
End Class
End Namespace
