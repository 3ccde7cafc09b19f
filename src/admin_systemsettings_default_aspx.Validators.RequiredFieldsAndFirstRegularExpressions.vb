' Builds the validators for the system settings page, one function per control, together with the
' whitespace literals that sit between them in the markup. The validators cover the password
' complexity levels, the password length and hide-in rows, the masking length, the image check and
' several numeric timeout fields. Each validator builder runs in the same order: create the
' instance, store it in the page field of the same name, apply the page's style sheet skin, set
' ID, target, display mode, pattern or enabled state and message, pass it to
' __PageInspector_SetTraceData, and return it. The page fields are the shared state, so page code
' can reach any validator through them, for example to turn on the ones that start disabled. Some
' inputs, such as VeryPoorComplexity and WeakComplexity, are checked by both a required-field
' validator and a regular-expression validator, and the two run independently.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the required-field check for VeryPoorComplexity. DebuggerNonUserCode makes the
    ''' debugger step over this builder, so breakpoints belong in page code instead. Like the other
    ''' complexity and length checks here, it starts disabled, so an empty VeryPoorComplexity passes
    ''' until something sets Enabled to True on it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator8() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ' The value is trimmed before it is compared to InitialValue, which is not set here. Input
        ' of only spaces therefore fails this check just as an empty box does.
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        ' The field and the returned control are the same object. Later changes made through
        ' RequiredFieldValidator8, such as enabling it, act on the validator that actually runs.
        Me.RequiredFieldValidator8 = __ctrl
        ' The skin is applied before the explicit assignments below, so those assignments override
        ' any values the skin supplies. Moving this call after them would let the theme's values
        ' replace settings such as Display or Enabled.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator8"
        ' ControlToValidate is resolved by ID against the input controls in the same naming
        ' container when validation runs. Renaming the textbox without updating this string makes
        ' validation raise an error instead of checking the field.
        __ctrl.ControlToValidate = "VeryPoorComplexity"
        ' With Display None the message is never rendered beside the field. It reaches the user
        ' only through a summary control, if the page has one, so ErrorMessage has to make sense
        ' on its own.
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Very Poor Password Complexity is a required field"
        ' Hands the control, with three numbers and a flag, to the page inspector hook. The values
        ' differ from control to control, so they stay paired with this control if the builder is
        ' moved.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268511, 236, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a literal holding a line break and eight spaces, the markup whitespace between two
    ''' validators. It renders as plain text and has no effect on validation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1269() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Each separator gets its own new LiteralControl because a control can belong to only one
        ' parent's Controls collection. Reusing one instance would move it rather than repeat it.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268747, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for WeakComplexity, which page code reaches
    ''' through RequiredFieldValidator9.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator9() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator9"
        ' WeakComplexity is also the target of RegularExpressionValidator7 further down. The two
        ' are separate objects, so enabling one leaves the other disabled.
        __ctrl.ControlToValidate = "WeakComplexity"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Weak Password Complexity is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268757, 227, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1270() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268984, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for AverageComplexity. It follows the same build
    ''' order as the VeryPoorComplexity check, so the skin cannot override its Enabled = False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator10() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator10"
        __ctrl.ControlToValidate = "AverageComplexity"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Average Password Complexity is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268994, 234, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1271() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269228, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for StrongComplexity, reachable through
    ''' RequiredFieldValidator11.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator11() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator11"
        __ctrl.ControlToValidate = "StrongComplexity"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Strong Password Complexity is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269238, 232, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1272() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269470, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for ExcellentComplexity. Unlike VeryPoorComplexity
    ''' and WeakComplexity, this input has no regular-expression validator in this file, so enabling
    ''' this check tests only that the box is non-empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator12() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator12 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator12"
        __ctrl.ControlToValidate = "ExcellentComplexity"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Excellent Password Complexity is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269480, 238, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Separator literal placed after the ExcellentComplexity check. Its text is identical to every
    ''' other separator in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1273() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269718, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Unlike the complexity and length checks, this validator is explicitly enabled. An empty
    ''' PasswordMaskingLength therefore makes the page invalid on every validated postback. Because
    ''' the assignment comes after ApplyStyleSheetSkin, it also overrides any Enabled value a skin
    ''' supplied.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator20() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator20 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator20"
        __ctrl.ControlToValidate = "PasswordMaskingLength"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = True
        __ctrl.ErrorMessage = "Password Masking Length is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269728, 233, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1274() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269961, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Lengths and hide-in values come in numbered pairs: LengthValue1 with HideIn1, up to 3. All
    ''' six required checks start disabled. Enabling a row means setting Enabled on the validators
    ''' for both of its inputs; enabling only one leaves the other input free to be empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator13() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator13 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator13"
        __ctrl.ControlToValidate = "LengthValue1"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Password Length 1 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269971, 219, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1275() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270190, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for HideIn1, the partner of LengthValue1 in row
    ''' one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator14() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator14 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator14"
        __ctrl.ControlToValidate = "HideIn1"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Hide In 1 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270200, 206, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1276() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270406, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for LengthValue2, which is row two of the length
    ''' and hide-in pairs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator15() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator15 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator15"
        __ctrl.ControlToValidate = "LengthValue2"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Password Length 2 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270416, 219, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1277() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270635, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for HideIn2, the partner of LengthValue2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator16() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator16 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator16"
        __ctrl.ControlToValidate = "HideIn2"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Hide In 2 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270645, 206, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1278() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270851, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for LengthValue3, which is row three of the length
    ''' and hide-in pairs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator17() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator17 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator17"
        __ctrl.ControlToValidate = "LengthValue3"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Password Length 3 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270861, 219, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1279() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271080, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled required-field check for HideIn3, the partner of LengthValue3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator18() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator18 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator18"
        __ctrl.ControlToValidate = "HideIn3"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Hide In 3 is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271090, 206, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1280() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271296, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the required-field check for HACheckForImages.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidator19() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator19 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator19"
        __ctrl.ControlToValidate = "HACheckForImages"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' Enabled is never assigned here, so this validator keeps the control's default of
        ' enabled. Unless a skin or page code turns it off, HACheckForImages must be non-empty for
        ' the page to be valid.
        __ctrl.ErrorMessage = "High Availability Image Check is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271306, 219, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1281() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271525, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the numeric-format check for InactivityTimeout. It has no paired required-field
    ''' check in this file, so its empty case is governed only by the rule noted on its pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator1() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator1"
        __ctrl.ControlToValidate = "InactivityTimeout"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' The pattern accepts an optional plus sign, a first digit from 1 to 9, any further
        ' digits, then optionally a dot followed only by zeros. So "30", "+30", "30." and "30.00"
        ' match, while "0", "030", "30.5" and "-30" fail. An empty box passes, because a
        ' regular-expression validator does not check empty input.
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Inactivity Time Out field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271535, 298, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1282() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271833, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the numeric-format check for RemoteInactivityTimeout. It uses the same pattern text
    ''' as the InactivityTimeout check, but each pattern is its own literal, so editing one does not
    ''' change the other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator2() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator2"
        __ctrl.ControlToValidate = "RemoteInactivityTimeout"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Allowed IP Ranges Inactivity Time Out setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 271843, 324, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1283() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 272167, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the numeric-format check for ScramblePadMinPinLength.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator3() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator3"
        __ctrl.ControlToValidate = "ScramblePadMinPinLength"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' The first digit must be 1 to 9, so a minimum PIN length of "0" or "04" is rejected,
        ' while "4" and "4.0" are accepted.
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the ScramblePad Minimum Pin Length"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 272177, 309, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1284() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 272486, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the numeric-format check for AutoClearClipboard. It uses a different first-digit
    ''' class from the three checks above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator4() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator4"
        __ctrl.ControlToValidate = "AutoClearClipboard"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' Here the first digit may be any digit, so the pattern is equivalent to one or more
        ' digits with an optional dot and trailing zeros. As a result "0", "00" and "007" match,
        ' while "7.5" and "-7" still fail.
        __ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Automatically Clear Clipboard field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 272496, 309, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1285() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 272805, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the numeric-format check for AutoHidePasswords. It uses the same pattern as
    ''' AutoClearClipboard, so "0" passes here too. Its message refers to the input as the Set Time
    ''' field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator5() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator5"
        __ctrl.ControlToValidate = "AutoHidePasswords"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Set Time field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 272815, 287, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1286() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 273102, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled format check for VeryPoorComplexity, which pairs with
    ''' RequiredFieldValidator8 on the same input. With both enabled, empty input fails only the
    ''' required check and "abc" fails only this one, so the user sees one message rather than two.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator6() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator6"
        __ctrl.ControlToValidate = "VeryPoorComplexity"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' Enabled is set after the pattern, yet order among these assignments does not matter. The
        ' only ordering that counts is that all of them follow ApplyStyleSheetSkin.
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Please enter a positive integer value for Very Poor Password Complexity"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 273112, 315, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1287() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 273427, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the disabled format check for WeakComplexity, which pairs with
    ''' RequiredFieldValidator9 on the same input. It uses the digit-led pattern, so "0" and "10.0"
    ''' match and "1.5" does not.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidator7() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator7"
        __ctrl.ControlToValidate = "WeakComplexity"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Please enter a positive integer value for Weak Password Complexity"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 273437, 306, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Separator literal after the WeakComplexity format check. Like the others, it is built fresh
    ''' on each call and carries only a line break and indentation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control1288() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 273743, 10, True})
        Return __ctrl
    End Function
End Class
End Namespace
