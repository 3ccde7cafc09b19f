' Builds part of the system-settings page's control tree. Builders for named controls create the
' control, store it in the page field of the same name, apply the page's skin, then set the ID and
' fixed properties before returning it. The container builders for the HP_Length div and the
' PasswordOptionsPage view call their child builders in a fixed sequence and attach each result
' through IParserAccessor.AddParsedSubObject, so call order is render order. The LiteralControl
' builders return raw HTML fragments that open and close the tables, divs and fieldsets around the
' input controls, so each fragment depends on its neighbours staying in sequence. Radio and
' check-box lists get their options from Sub builders that append ListItem objects to the list's
' Items collection.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the first "Hide in" text box, 50 by 17 pixels, with the browser limiting entry to
    ''' 100 characters. HP_Length places it between the __control1154 and __control1155 literals, in
    ''' the first cell of its table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideIn1() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' The field is assigned before any property is set, so page code reading HideIn1 and the
        ' control placed in the tree are the same object.
        Me.HideIn1 = __ctrl

                ' The skin is applied first, so the ID, MaxLength, Width and Height set next
                ' override anything the skin gives those properties. Every skinned builder below
                ' keeps this order.
                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "HideIn1"
                __ctrl.MaxLength = 100
                __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
                __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        ' Every builder that makes a page control ends by passing it with a fixed record to
        ' __PageInspector_SetTraceData. The ListItem builders further down skip this call.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236031, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the first cell's div and the cell itself, then opens a second top-aligned cell with a
    ''' floated "&lt;=" label. The trailing indentation is left open so LengthValue2 renders right
    ''' after the label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1155() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & "                                        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td valign=""top"">" & vbCrLf & "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf & "                                        "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236129, 323, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value box of the "&lt;=" cell, with the same size and 100-character limit as the HideIn
    ''' boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLengthValue2() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.LengthValue2 = __ctrl

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "LengthValue2"
                __ctrl.MaxLength = 100
                __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
                __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236452, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds a line break under LengthValue2 and opens a padded div ending with the label "Hide in
    ''' ". HideIn2 follows inside that div, and __control1157 closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1156() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236555, 175, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' HideIn2 is the second cell's "Hide in" box, sized like HideIn1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideIn2() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HideIn2 = __ctrl

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "HideIn2"
                __ctrl.MaxLength = 100
                __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
                __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236730, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Has the same shape as __control1155 but labels the third cell "&gt;=". Only the label text
    ''' differs between the two fragments.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1157() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & "                                        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td valign=""top"">" & vbCrLf & "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;"">>=</div>" & vbCrLf & "                                        "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236828, 323, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value box of the "&gt;=" cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLengthValue3() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.LengthValue3 = __ctrl

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "LengthValue3"
                __ctrl.MaxLength = 100
                __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
                __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 237151, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Holds the same text as __control1156, yet it must be a separate instance. Adding one control
    ''' to a second parent removes it from the first, so reusing __control1156's literal would drop
    ''' the earlier copy from the output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1158() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 237254, 175, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third "Hide in" box, placed inside the div that __control1158 opens.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideIn3() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HideIn3 = __ctrl

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "HideIn3"
                __ctrl.MaxLength = 100
                __ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
                __ctrl.Height = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 237429, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the third cell's div and cell, then the row and the table. The enclosing div's
    ''' closing tag comes from the HP_Length HtmlGenericControl itself rather than from a literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1159() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & "                                        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 237527, 194, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the div that wraps the three-cell length table. It holds 13 children: seven literal
    ''' fragments alternating with six text boxes, in the order LengthValue1, HideIn1, LengthValue2,
    ''' HideIn2, LengthValue3, HideIn3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHP_Length() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor

        ' HtmlGenericControl("div") renders a real div tag carrying the attributes set below. The
        ' literals, by contrast, are emitted as plain text.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.HP_Length = __ctrl
        ' For this div, each AddParsedSubObject call appends the child to its Controls collection,
        ' so the calls below fix the render sequence.
        __parser = CType(__ctrl,  System.Web.UI.IParserAccessor)

                __ctrl.ID = "HP_Length"
                ' The style goes in as a raw attribute. Because of display: none, the div is sent
                ' to the browser but hidden until its style is changed.
                CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        Dim __ctrl10 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl

            ' Children must be attached in exactly this order. The literals carry unmatched
            ' opening and closing tags, so swapping any two would break the table and div nesting.
            __ctrl1 = Me.__BuildControl__control1153

            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlLengthValue1

            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control1154

            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControlHideIn1

            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControl__control1155

            __parser.AddParsedSubObject(__ctrl5)
            __ctrl6 = Me.__BuildControlLengthValue2

            __parser.AddParsedSubObject(__ctrl6)
            __ctrl7 = Me.__BuildControl__control1156

            __parser.AddParsedSubObject(__ctrl7)
            __ctrl8 = Me.__BuildControlHideIn2

            __parser.AddParsedSubObject(__ctrl8)
            __ctrl9 = Me.__BuildControl__control1157

            __parser.AddParsedSubObject(__ctrl9)
            __ctrl10 = Me.__BuildControlLengthValue3

            __parser.AddParsedSubObject(__ctrl10)
            __ctrl11 = Me.__BuildControl__control1158

            __parser.AddParsedSubObject(__ctrl11)
            __ctrl12 = Me.__BuildControlHideIn3

            __parser.AddParsedSubObject(__ctrl12)
            __ctrl13 = Me.__BuildControl__control1159

            __parser.AddParsedSubObject(__ctrl13)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 234917, 2810, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' As the last child of PasswordOptionsPage, it closes a div left open by an earlier fragment
    ''' of that view, followed by blank lines of indentation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1160() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                 "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 237727, 49, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the password-options tab as a Telerik RadPageView holding 45 children. Twenty-three
    ''' literal fragments alternate with 22 controls: images, radio and check-box lists, combo
    ''' boxes, text boxes and the three HP_* divs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PasswordOptionsPage = __ctrl
        ' Children go in through the view's IParserAccessor in the listed sequence, which is the
        ' sequence they are rendered in.
        __parser = CType(__ctrl,  System.Web.UI.IParserAccessor)

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "PasswordOptionsPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        Dim __ctrl10 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        Dim __ctrl12 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        Dim __ctrl14 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        Dim __ctrl16 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        Dim __ctrl20 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl23 As Global.System.Web.UI.LiteralControl
        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl25 As Global.System.Web.UI.LiteralControl
        Dim __ctrl26 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl27 As Global.System.Web.UI.LiteralControl
        Dim __ctrl28 As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl29 As Global.System.Web.UI.LiteralControl
        Dim __ctrl30 As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl31 As Global.System.Web.UI.LiteralControl
        Dim __ctrl32 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl33 As Global.System.Web.UI.LiteralControl
        Dim __ctrl34 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl35 As Global.System.Web.UI.LiteralControl
        Dim __ctrl36 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl37 As Global.System.Web.UI.LiteralControl
        Dim __ctrl38 As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl39 As Global.System.Web.UI.LiteralControl
        Dim __ctrl40 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl41 As Global.System.Web.UI.LiteralControl
        Dim __ctrl42 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl43 As Global.System.Web.UI.LiteralControl
        Dim __ctrl44 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl45 As Global.System.Web.UI.LiteralControl

            ' Each builder call also assigns the page field that builder sets. So fields such as
            ' SyncLinkedPasswordDeleteStatus or HP_Length are filled as a side effect of building
            ' this view.
            __ctrl1 = Me.__BuildControl__control1076

            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlImage7

            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control1077

            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControlSyncLinkedPasswordDeleteStatus

            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControl__control1081

            __parser.AddParsedSubObject(__ctrl5)
            __ctrl6 = Me.__BuildControlEnableCompareScreen

            __parser.AddParsedSubObject(__ctrl6)
            __ctrl7 = Me.__BuildControl__control1086

            __parser.AddParsedSubObject(__ctrl7)
            __ctrl8 = Me.__BuildControlCompareScreenPasswordVisibility

            __parser.AddParsedSubObject(__ctrl8)
            __ctrl9 = Me.__BuildControl__control1091

            __parser.AddParsedSubObject(__ctrl9)
            __ctrl10 = Me.__BuildControlShowEmailPermalinks

            __parser.AddParsedSubObject(__ctrl10)
            __ctrl11 = Me.__BuildControl__control1095

            __parser.AddParsedSubObject(__ctrl11)
            __ctrl12 = Me.__BuildControlPreventPersonalGenerator

            __parser.AddParsedSubObject(__ctrl12)
            __ctrl13 = Me.__BuildControl__control1099

            __parser.AddParsedSubObject(__ctrl13)
            __ctrl14 = Me.__BuildControlExpireNowViewAccess

            __parser.AddParsedSubObject(__ctrl14)
            __ctrl15 = Me.__BuildControl__control1103

            __parser.AddParsedSubObject(__ctrl15)
            __ctrl16 = Me.__BuildControlCheckManagedSettings

            __parser.AddParsedSubObject(__ctrl16)
            __ctrl17 = Me.__BuildControl__control1107

            __parser.AddParsedSubObject(__ctrl17)
            __ctrl18 = Me.__BuildControlDefaultPasswordGenerator

            __parser.AddParsedSubObject(__ctrl18)
            __ctrl19 = Me.__BuildControl__control1108

            __parser.AddParsedSubObject(__ctrl19)
            __ctrl20 = Me.__BuildControlPreventGeneratorChange

            __parser.AddParsedSubObject(__ctrl20)
            __ctrl21 = Me.__BuildControl__control1112

            __parser.AddParsedSubObject(__ctrl21)
            __ctrl22 = Me.__BuildControlDefaultPasswordGeneratorToolbar

            __parser.AddParsedSubObject(__ctrl22)
            __ctrl23 = Me.__BuildControl__control1113

            __parser.AddParsedSubObject(__ctrl23)
            __ctrl24 = Me.__BuildControlBadPasswordStrengthIndicator

            __parser.AddParsedSubObject(__ctrl24)
            __ctrl25 = Me.__BuildControl__control1121

            __parser.AddParsedSubObject(__ctrl25)
            __ctrl26 = Me.__BuildControlAutoClearClipboard

            __parser.AddParsedSubObject(__ctrl26)
            __ctrl27 = Me.__BuildControl__control1122

            __parser.AddParsedSubObject(__ctrl27)
            __ctrl28 = Me.__BuildControlPasswordMaskingLength

            __parser.AddParsedSubObject(__ctrl28)
            __ctrl29 = Me.__BuildControl__control1123

            __parser.AddParsedSubObject(__ctrl29)
            __ctrl30 = Me.__BuildControlHideFieldsRequestAccess

            __parser.AddParsedSubObject(__ctrl30)
            __ctrl31 = Me.__BuildControl__control1128

            __parser.AddParsedSubObject(__ctrl31)
            __ctrl32 = Me.__BuildControlImage5

            __parser.AddParsedSubObject(__ctrl32)
            __ctrl33 = Me.__BuildControl__control1129

            __parser.AddParsedSubObject(__ctrl33)
            __ctrl34 = Me.__BuildControlGuestCanCreatePasswords

            __parser.AddParsedSubObject(__ctrl34)
            __ctrl35 = Me.__BuildControl__control1133

            __parser.AddParsedSubObject(__ctrl35)
            __ctrl36 = Me.__BuildControlViewCanCreatePasswords

            __parser.AddParsedSubObject(__ctrl36)
            __ctrl37 = Me.__BuildControl__control1137

            __parser.AddParsedSubObject(__ctrl37)
            __ctrl38 = Me.__BuildControlHidePasswordsRadioButton

            __parser.AddParsedSubObject(__ctrl38)
            __ctrl39 = Me.__BuildControl__control1142

            __parser.AddParsedSubObject(__ctrl39)
            ' The three HP_* divs come last, each followed by a literal. HP_Length's hidden table
            ' therefore renders after HP_SetTime and HP_Complexity and just before the closing
            ' fragment.
            __ctrl40 = Me.__BuildControlHP_SetTime

            __parser.AddParsedSubObject(__ctrl40)
            __ctrl41 = Me.__BuildControl__control1145

            __parser.AddParsedSubObject(__ctrl41)
            __ctrl42 = Me.__BuildControlHP_Complexity

            __parser.AddParsedSubObject(__ctrl42)
            __ctrl43 = Me.__BuildControl__control1152

            __parser.AddParsedSubObject(__ctrl43)
            __ctrl44 = Me.__BuildControlHP_Length

            __parser.AddParsedSubObject(__ctrl44)
            __ctrl45 = Me.__BuildControl__control1160

            __parser.AddParsedSubObject(__ctrl45)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 221971, 15827, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Falls between the options view and the reset-options markup. The HTML comments inside are
    ''' sent to the browser as part of the response.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1161() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & "                <!-- End of Password Options Tab -->" & vbCrLf & "                " & vbCrLf & "                 <!-- Beginning of Password Reset Options Tab -->" & vbCrLf & "                "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 237798, 157, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the reset section's padded div, the "Active Directory Accounts" fieldset and its inner
    ''' div, then ends with the bold question that ValidateADPasswordsInSync answers. The fieldset
    ''' and inner div stay open until __control1172 closes them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1162() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    Please specify appropriate settings for resetting passwords in Active Directory, and also who is allowed to check/uncheck the 'Password Reset' option for Password Lists." & vbCrLf & "                    <br /><br />" & vbCrLf & "" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Active Directory Accounts</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                            Specify various settings below for updating Active Directory passwords, and Password Reset Tasks." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>When resetting passwords for Active Directory accounts, validate the passwords match before allowing a password to be changed:</strong>&nbsp;<br />" & vbCrLf & "                            "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 238014, 892, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the "Yes" option with the string value "True". Selected makes it the checked choice
    ''' when the list is first built, before any other code changes the selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1164() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
                __ctrl.Value = "True"
                __ctrl.Selected = true
                __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the "No" option with value "False". It is not selected, so only one of the pair
    ''' starts checked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1165() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
                __ctrl.Value = "False"
                __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Appends Yes then No to the collection it is given. The append order is the display order,
    ''' left to right under the list's horizontal layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1163(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control1164

        __ctrl.Add(listItem)


        listItem = Me.__BuildControl__control1165

        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Builds the radio list for the passwords-match check. Horizontal layout places Yes and No on
    ''' one line. Its values are the strings "True" and "False", so code reading SelectedValue gets
    ''' text, not a Boolean.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlValidateADPasswordsInSync() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.ValidateADPasswordsInSync = __ctrl

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "ValidateADPasswordsInSync"
                __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items are added only after the skin, ID and layout are set, by passing the list's own
        ' Items collection to the filler Sub.
        Me.__BuildControl__control1163(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 238906, 322, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Puts a line break after ValidateADPasswordsInSync and asks whether the Active Directory
    ''' actions list setting may be enabled; AllowADActions answers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1166() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                            <strong>Enable the Password List setting of 'Show Active Directory Actions for Passwords which are enabled for Reset':</strong>&nbsp;<br />" & vbCrLf & "                            "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 239228, 239, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Gives AllowADActions its own Yes item rather than reusing __control1164's. A shared ListItem
    ''' would share its Selected state between the two lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1168() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
                __ctrl.Value = "True"
                __ctrl.Selected = true
                __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' This is AllowADActions' own No item, with value "False" and no selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1169() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
                __ctrl.Value = "False"
                __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills AllowADActions with Yes then No, matching the pair used for ValidateADPasswordsInSync.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1167(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control1168

        __ctrl.Add(listItem)


        listItem = Me.__BuildControl__control1169

        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Builds the radio list for Active Directory actions. It is built the same way as
    ''' ValidateADPasswordsInSync and likewise defaults to "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowADActions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.AllowADActions = __ctrl

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "AllowADActions"
                __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1167(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 239467, 311, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Asks for the number of days after which failed reset data is purged. The answer goes in
    ''' PurgeFailedResetHistory.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1170() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "" & vbCrLf & vbCrLf & "                                <br />" & vbCrLf & "                                 " & vbCrLf & "                                  <strong>Purge any failed Password Reset data after the following number of days (this is separate data to normal auditing or password history data) :</strong>" & vbCrLf & "                                 <br />" & vbCrLf & "                                 "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 239778, 347, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates a plain text box for the purge period, 100 pixels wide with no set height. Its "
    ''' days(s)" unit text comes from the next literal, and nothing in the box itself limits input
    ''' to digits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPurgeFailedResetHistory() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.PurgeFailedResetHistory = __ctrl

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "PurgeFailedResetHistory"
                __ctrl.MaxLength = 100
                __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240125, 101, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts with the unit text right after PurgeFailedResetHistory. It then asks how long to wait
    ''' after an account password update before dependent reset tasks start.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1171() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = " days(s)" & vbCrLf & "                                 <br />                               " & vbCrLf & vbCrLf & "                                 <br />" & vbCrLf & "                                 " & vbCrLf & "                                  <strong>After an Active Directory account password is updated, wait for the following time period before starting any associated Password Reset Tasks (Dependencies):</strong>" & vbCrLf & "                                 <br />" & vbCrLf & "                                 "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240226, 444, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the delay box, sized and limited like PurgeFailedResetHistory. Its unit, "
    ''' second(s)", opens the next literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDelayPasswordResetTasks() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.DelayPasswordResetTasks = __ctrl

                __ctrl.ApplyStyleSheetSkin(Me)
                __ctrl.ID = "DelayPasswordResetTasks"
                __ctrl.MaxLength = 100
                __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240670, 101, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Places " second(s)" after the delay box and closes the inner div and fieldset that
    ''' __control1162 opened. It then opens the "Miscellaneous Settings" fieldset and its div,
    ''' ending with the question about which list types may do resets.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1172() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = " second(s)" & vbCrLf & "                                 <br />                               " & vbCrLf & "                           </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "" & vbCrLf & "                    <br />" & vbCrLf & "" & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Miscellaneous Settings</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                                 <strong>Select which types of Password Lists are allowed to be configured to perform Password Resets:</strong>" & vbCrLf & "                                <br />" & vbCrLf & "                                "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240771, 606, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Shared lists carry the value "True", so the value names the list kind by string. This item
    ''' is not marked Selected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1174() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
                __ctrl.Value = "True"
                __ctrl.Text = "Shared Password Lists"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Private lists carry the value "False". Like the shared item, it is not marked Selected, so
    ''' neither option starts chosen from here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1175() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
                __ctrl.Value = "False"
                __ctrl.Text = "Private Password Lists"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Appends Shared then Private to the collection passed in. The caller decides which list
    ''' control owns that collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1173(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control1174

        __ctrl.Add(listItem)


        listItem = Me.__BuildControl__control1175

        __ctrl.Add(listItem)
    End Sub
End Class
End Namespace
