' Builds the numeric-format validators on the system settings admin page, plus the whitespace
' literals between them, with one method per control. Each validator method creates a
' RegularExpressionValidator and stores it in the page field of the same name. It then applies the
' page skin, points the validator at one input box by ID and sets a pattern, error message and
' sometimes Enabled. Every method, validator or literal, passes a five-slot array to
' __PageInspector_SetTraceData and returns the control, leaving its placement to the caller. The
' validators use two patterns: one lets the value start with 0, the other needs a first digit from
' 1 to 9.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the check for the AverageComplexity box. It is disabled here, and a disabled
    ''' validator runs neither in the browser nor on the server, so this box is unchecked until
    ''' other code sets Enabled to True.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator8() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator8 = validator
        ' The skin goes on first so that the ID, target, pattern and message set below override
        ' anything the skin supplies. Applied after them, the skin could overwrite these values.
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator8"
        ' This ID is looked up in the validator's naming container when it validates. If no
        ' control with that ID is found, the validator throws instead of passing.
        validator.ControlToValidate = "AverageComplexity"
        ' With Display None, nothing appears beside the box. The ErrorMessage is seen only where
        ' validator messages are gathered, such as a validation summary.
        validator.Display = ValidatorDisplay.None
        ' Trace of the pattern: an optional plus, one digit, any further digits, an optional dot,
        ' then only zeros. So 5, +12, 007, 0, 10. and 10.00 match, while 10.5, -3, 1e3 and 1,000
        ' fail. There is no length limit. An empty box is never tested by a
        ' RegularExpressionValidator, so empty input passes.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Average Password Complexity"
        ' Slot 0 holds the control just built and slot 1 is Nothing. Slot 4 is False in every
        ' validator method here and True in every literal method. Only slots 2 and 3 change from
        ' method to method.
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 273753
        traceData(3) = 312
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        ' The method adds the validator to no parent, so where it renders depends wholly on the
        ' caller.
        Return validator
    End Function

    ''' <summary>
    ''' Builds the whitespace between two validators: a line break and eight spaces, written to the
    ''' response as they are. It is kept in no page field, unlike the validators.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1289() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 274065
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the StrongComplexity check, set up like the AverageComplexity one and likewise
    ''' disabled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator9() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator9 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator9"
        validator.ControlToValidate = "StrongComplexity"
        validator.Display = ValidatorDisplay.None
        ' This pattern is the same one used by the other two complexity checks, so 8.0 passes all
        ' three. If one is changed alone, the three boxes start accepting different input.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Strong Password Complexity"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 274075
        traceData(3) = 310
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Another copy of the line-break-and-spaces literal. Only its trace slots 2 and 3 differ from
    ''' the others.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1290() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 274385
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the ExcellentComplexity check, the third complexity check, also disabled when built.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator10() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator10 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator10"
        validator.ControlToValidate = "ExcellentComplexity"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Excellent Password Complexity"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 274395
        traceData(3) = 317
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1291() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 274712
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the PasswordMaskingLength check. Unlike validators 8 to 16, it sets Enabled to True,
    ''' so it checks the box from the first request without other code switching it on.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator18() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator18 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator18"
        validator.ControlToValidate = "PasswordMaskingLength"
        validator.Display = ValidatorDisplay.None
        ' The first digit may be 0 here, so 0 and 0.000 both pass as masking lengths.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = True
        validator.ErrorMessage = "Please enter a positive integer value for Password Masking Length"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 274722
        traceData(3) = 312
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1292() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 275034
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the LengthValue1 check. Validators 11 to 16 cover LengthValue1 to 3 and HideIn1 to 3.
    ''' All six are disabled when built and all six use the pattern that allows a leading 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator11() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator11 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator11"
        validator.ControlToValidate = "LengthValue1"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' While this stays False, any text in LengthValue1, such as abc, leaves this validator
        ' valid.
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Password Length 1"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 275044
        traceData(3) = 298
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1293() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 275342
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the HideIn1 check, disabled like the LengthValue1 check. Enabling only one of the two
    ''' leaves the other box unchecked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator12() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator12 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator12"
        validator.ControlToValidate = "HideIn1"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Hide In 1"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 275352
        traceData(3) = 285
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1294() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 275637
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the LengthValue2 check, with the same pattern and disabled state as LengthValue1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator13() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator13 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator13"
        validator.ControlToValidate = "LengthValue2"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Password Length 2"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 275647
        traceData(3) = 298
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1295() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 275945
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the HideIn2 check, disabled when built and using the leading-zero pattern, so 0
    ''' passes once it is enabled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator14() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator14 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator14"
        validator.ControlToValidate = "HideIn2"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Hide In 2"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 275955
        traceData(3) = 285
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1296() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 276240
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the LengthValue3 check, the last length box, set up like the other two.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator15() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator15 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator15"
        validator.ControlToValidate = "LengthValue3"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Password Length 3"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 276250
        traceData(3) = 298
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1297() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 276548
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the HideIn3 check, the last of the six disabled validators in this group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator16() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator16 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator16"
        validator.ControlToValidate = "HideIn3"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Hide In 3"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 276558
        traceData(3) = 285
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1298() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 276843
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the HACheckForImages check. Enabled is never assigned, so it keeps the control's
    ''' default of True and checks from the start, as RegularExpressionValidator18 does.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator17() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator17 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator17"
        validator.ControlToValidate = "HACheckForImages"
        validator.Display = ValidatorDisplay.None
        ' This is the leading-zero pattern, so 0 passes here, unlike the boxes built further down
        ' that use [1-9].
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the High Availability Image Check field"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 276853
        traceData(3) = 308
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1299() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 277161
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the ExcessiveEvents check, the first to use the stricter pattern and, like all from
    ''' here on, left at the default Enabled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator19() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator19 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator19"
        validator.ControlToValidate = "ExcessiveEvents"
        validator.Display = ValidatorDisplay.None
        ' The first digit must be 1 to 9. Trace: 1, +25 and 30.00 match, while 0, +0, 05 and 0.0
        ' fail, so zero and any leading zero are refused. This one character class is the only
        ' difference from the other pattern.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Excessive Access Events field"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 277171
        traceData(3) = 301
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1300() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 277472
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the ExcessiveMinutes check with the strict pattern, so 0 minutes fails while 60 and
    ''' 60.0 pass.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator20() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator20 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator20"
        validator.ControlToValidate = "ExcessiveMinutes"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Excessive Access Minutes field"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 277482
        traceData(3) = 303
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1301() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 277785
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the SyslogServerPort check. It refuses 0 and any leading zero, but the pattern sets
    ''' no upper value, so 70000 or a longer run of digits passes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator21() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator21 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator21"
        validator.ControlToValidate = "SyslogServerPort"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Syslog Port Number field"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 277795
        traceData(3) = 297
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1302() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 278092
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the FailedLoginThresholdCount check. It uses the leading-zero pattern, so a count of
    ''' 0 passes, while the minutes box built next uses the strict one and refuses 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator22() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator22 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator22"
        validator.ControlToValidate = "FailedLoginThresholdCount"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts count"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 278102
        traceData(3) = 309
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1303() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 278411
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the FailedLoginThresholdTime check with the strict pattern: 0 and 00 fail, and 15 or
    ''' 15.0 pass.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator23() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator23 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator23"
        validator.ControlToValidate = "FailedLoginThresholdTime"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts minutes"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 278421
        traceData(3) = 310
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1304() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 278731
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the NodeAnimationCount check with the strict pattern: at least 1 is needed, 3.0
    ''' passes and 3.5 fails.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator24() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator24 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator24"
        validator.ControlToValidate = "NodeAnimationCount"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Tree Node Animation count on the Miscellaneous tab"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 278741
        traceData(3) = 325
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1305() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 279066
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the TempPinCodeLength check with the strict pattern: 6 and +6 pass, while 0 and 06
    ''' fail.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator25() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator25 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator25"
        validator.ControlToValidate = "TempPinCodeLength"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Length field on the Authentication Options tab"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 279076
        traceData(3) = 339
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1306() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 279415
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the TempPinCodeExpires check, the last validator in this group, with the strict
    ''' pattern, so an expiry of 0 fails.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator26() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator26 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator26"
        validator.ControlToValidate = "TempPinCodeExpires"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Expires field on the Authentication Options tab"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 279425
        traceData(3) = 341
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    ''' <summary>
    ''' Builds the last whitespace literal of this group, the same text as the others.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1307() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 279766
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

End Class
End Namespace
