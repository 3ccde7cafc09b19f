' Builds the mobile access part of the system settings page in code. It creates a drop-down of
' authentication methods, a drop-down of client themes, a drop-down of minimum PIN lengths and a
' text box for the inactivity timeout, and each one follows an HTML literal that labels it. Each
' item builder creates one RadComboBoxItem, applies the page skin, sets the display Text and the
' submitted Value, reports the item to __PageInspector_SetTraceData and returns it. For each combo
' box, a filler calls its item builders in a fixed order and adds the results. The combo box
' builder stores the new control in its page field before configuring it and filling its Items.
' The order of the Add calls is the order the user sees, while the Value strings, not positions,
' identify each choice.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' The DebuggerNonUserCode attribute marks this as non-user code, so with Just My Code enabled
    ''' the debugger steps over it. This builds the plain One-Time Password choice. Its Value "7" is
    ''' a string, and the authentication values in this list are not in numeric order, so matching a
    ''' saved setting to an item has to compare Value, not position.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control772() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' Applies any style sheet theme skin the page defines to the new item first. The Text and
        ' Value assignments that follow therefore override any skin value for those properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "One-Time Password"
        __ctrl.Value = "7"
        ' Passes __PageInspector_SetTraceData a five-element array: the item, Nothing, two integer
        ' constants that differ per builder, and False. The constants are passed through as they
        ' stand and are used nowhere else in this code.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177532, 62, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' RADIUS on its own posts "8", while the AD and RADIUS combination has its own value, "17".
    ''' Each plain method and its AD-combined form are separate settings, not a flag added to one
    ''' value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control773() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RADIUS Authentication"
        __ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177624, 66, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' SecurID follows the same pairing: "9" on its own and "18" with AD.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control774() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SecurID Authentication"
        __ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177720, 67, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' YubiKey posts "21" although it sits between the "9" and "10" entries. Its AD counterpart
    ''' posts "22", so both YubiKey values lie outside the run of neighbouring numbers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control775() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "YubiKey Authentication"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177817, 68, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The AD-combined entries start here. From this item through AD and SecurID, the Values run
    ''' consecutively from "10" to "18" in list order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control776() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and Mobile Pin Number"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 177915, 70, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Email temporary PIN combined with AD posts "11". Like every item in this list, Text is only
    ''' the label, and the page receives the Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control777() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and Email Temporary Pin Code"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178015, 77, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "12" for AD plus AuthAnvil. A new entry inserted anywhere in this run still needs its own
    ''' unused Value string, because position does not supply one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control778() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and AuthAnvil Authentication"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178122, 77, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "13" for AD plus Google Authenticator.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control779() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and Google Authenticator"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178229, 73, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "14" for AD plus Duo.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control780() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and Duo Authentication"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178332, 71, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "15" for AD plus SafeNet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control781() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and SafeNet Authentication"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178433, 75, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "16" for AD plus one-time password. It mirrors the plain One-Time Password item, which posts
    ''' "7", a difference of nine, as in the RADIUS (8 and 17) and SecurID (9 and 18) pairs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control782() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and One-Time Password"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178538, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control783() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and RADIUS Authentication"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178638, 74, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control784() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and SecurID Authentication"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178742, 75, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' AD plus YubiKey posts "22", which breaks the 10 to 18 run that ends just before it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control785() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AD and YubiKey Authentication"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178847, 75, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' SAML2 posts "20" and is added last, after the "22" entry. This is the clearest case where
    ''' list position and numeric Value disagree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control786() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SAML2 Authentication"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 178952, 66, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the authentication combo box's item collection with 23 entries, item through item_22,
    ''' in the exact order the user sees them. The first eight come from builders 764 to 771, and
    ''' the rest come from the builders above. Swapping any pair of lines here reorders the list.
    ''' Every builder returns a new instance, so calling one twice would add a second, separate
    ''' entry with the same Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control763(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control764
        __ctrl.Add(item)
        Dim item_1 As Global.Telerik.Web.UI.RadComboBoxItem
        item_1 = Me.__BuildControl__control765
        __ctrl.Add(item_1)
        Dim item_2 As Global.Telerik.Web.UI.RadComboBoxItem
        item_2 = Me.__BuildControl__control766
        __ctrl.Add(item_2)
        Dim item_3 As Global.Telerik.Web.UI.RadComboBoxItem
        item_3 = Me.__BuildControl__control767
        __ctrl.Add(item_3)
        Dim item_4 As Global.Telerik.Web.UI.RadComboBoxItem
        item_4 = Me.__BuildControl__control768
        __ctrl.Add(item_4)
        Dim item_5 As Global.Telerik.Web.UI.RadComboBoxItem
        item_5 = Me.__BuildControl__control769
        __ctrl.Add(item_5)
        Dim item_6 As Global.Telerik.Web.UI.RadComboBoxItem
        item_6 = Me.__BuildControl__control770
        __ctrl.Add(item_6)
        Dim item_7 As Global.Telerik.Web.UI.RadComboBoxItem
        item_7 = Me.__BuildControl__control771
        __ctrl.Add(item_7)
        ' From here on the entries come from the builders in this file, starting with One-Time
        ' Password and Value "7".
        Dim item_8 As Global.Telerik.Web.UI.RadComboBoxItem
        item_8 = Me.__BuildControl__control772
        __ctrl.Add(item_8)
        Dim item_9 As Global.Telerik.Web.UI.RadComboBoxItem
        item_9 = Me.__BuildControl__control773
        __ctrl.Add(item_9)
        Dim item_10 As Global.Telerik.Web.UI.RadComboBoxItem
        item_10 = Me.__BuildControl__control774
        __ctrl.Add(item_10)
        Dim item_11 As Global.Telerik.Web.UI.RadComboBoxItem
        item_11 = Me.__BuildControl__control775
        __ctrl.Add(item_11)
        Dim item_12 As Global.Telerik.Web.UI.RadComboBoxItem
        item_12 = Me.__BuildControl__control776
        __ctrl.Add(item_12)
        Dim item_13 As Global.Telerik.Web.UI.RadComboBoxItem
        item_13 = Me.__BuildControl__control777
        __ctrl.Add(item_13)
        Dim item_14 As Global.Telerik.Web.UI.RadComboBoxItem
        item_14 = Me.__BuildControl__control778
        __ctrl.Add(item_14)
        Dim item_15 As Global.Telerik.Web.UI.RadComboBoxItem
        item_15 = Me.__BuildControl__control779
        __ctrl.Add(item_15)
        Dim item_16 As Global.Telerik.Web.UI.RadComboBoxItem
        item_16 = Me.__BuildControl__control780
        __ctrl.Add(item_16)
        Dim item_17 As Global.Telerik.Web.UI.RadComboBoxItem
        item_17 = Me.__BuildControl__control781
        __ctrl.Add(item_17)
        Dim item_18 As Global.Telerik.Web.UI.RadComboBoxItem
        item_18 = Me.__BuildControl__control782
        __ctrl.Add(item_18)
        Dim item_19 As Global.Telerik.Web.UI.RadComboBoxItem
        item_19 = Me.__BuildControl__control783
        __ctrl.Add(item_19)
        Dim item_20 As Global.Telerik.Web.UI.RadComboBoxItem
        item_20 = Me.__BuildControl__control784
        __ctrl.Add(item_20)
        Dim item_21 As Global.Telerik.Web.UI.RadComboBoxItem
        item_21 = Me.__BuildControl__control785
        __ctrl.Add(item_21)
        ' SAML2 goes in last, so it appears at the bottom of the drop-down even though its Value,
        ' "20", is lower than that of the entry before it.
        Dim item_22 As Global.Telerik.Web.UI.RadComboBoxItem
        item_22 = Me.__BuildControl__control786
        __ctrl.Add(item_22)
    End Sub

    ''' <summary>
    ''' Creates the authentication drop-down, stores it in the page field, sets its appearance and
    ''' fills its items through control763. The same instance is both stored and returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The field is assigned before any property is set, so MobileAuthenticationOption and the
        ' returned control are the same object throughout the steps below.
        Me.MobileAuthenticationOption = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileAuthenticationOption"
        __ctrl.Skin = "Metro"
        ' With CausesValidation False, a postback raised by this combo box does not run the page
        ' validators. The theme and PIN-length combo boxes leave the property unset.
        __ctrl.CausesValidation = False
        ' The width of 330 pixels matches the theme drop-down. The MaxHeight of 300 pixels caps
        ' the opened list, so with 23 entries it scrolls instead of growing down the page.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The cast to IAttributeAccessor writes a raw style attribute onto the rendered control,
        ' adding 5 pixels of space above it. The code page combo box uses the same call with 10
        ' pixels.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' The items are added after the properties are set. control763 adds straight into this
        ' control's Items collection, so nothing has to be copied back.
        Me.__BuildControl__control763(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 176520, 2576, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns static HTML that adds three line breaks of space and a bold prompt before the theme
    ''' drop-down. The string is emitted exactly as written, vbCrLf whitespace included.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control787() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & vbCrLf & vbCrLf & "                         <br /><br /><br />" & vbCrLf & "" & vbCrLf & "                    <strong>Please select" &
            " the Theme you would like to use with the Mobile Client:</strong>&nbsp;<br />" & vbCrLf & "                        ")
        ' This trace call differs from the ones made for items and combo boxes only in its last
        ' element. Every literal builder in this document passes True there.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179096, 195, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Each theme item shows a short name but submits a stylesheet file name as its Value. For
    ''' example, choosing "Flat" posts "kendo.mobile.flat.min.css", so whatever applies the theme
    ''' receives the file name, not the label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control789() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Fiori"
        __ctrl.Value = "kendo.mobile.fiori.min.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179434, 75, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control790() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Flat"
        __ctrl.Value = "kendo.mobile.flat.min.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179539, 73, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Material entry posts "kendo.mobile.material.min.css". Every theme Value here follows the
    ''' pattern kendo.mobile, then the lower-case theme name, then .min.css.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control791() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Material"
        __ctrl.Value = "kendo.mobile.material.min.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179670, 81, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control792() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Nova"
        __ctrl.Value = "kendo.mobile.nova.min.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179825, 73, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Office365 Value keeps the digits, giving "kendo.mobile.office365.min.css".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control793() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Office365"
        __ctrl.Value = "kendo.mobile.office365.min.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179972, 83, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the five theme items in the order Fiori, Flat, Material, Nova, Office365. None is
    ''' marked Selected here, so this builder does not choose an initial theme.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control788(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control789
        __ctrl.Add(item)
        Dim item_1 As Global.Telerik.Web.UI.RadComboBoxItem
        item_1 = Me.__BuildControl__control790
        __ctrl.Add(item_1)
        Dim item_2 As Global.Telerik.Web.UI.RadComboBoxItem
        item_2 = Me.__BuildControl__control791
        __ctrl.Add(item_2)
        Dim item_3 As Global.Telerik.Web.UI.RadComboBoxItem
        item_3 = Me.__BuildControl__control792
        __ctrl.Add(item_3)
        Dim item_4 As Global.Telerik.Web.UI.RadComboBoxItem
        item_4 = Me.__BuildControl__control793
        __ctrl.Add(item_4)
    End Sub

    ''' <summary>
    ''' Builds the theme drop-down with the same skin and width as the authentication drop-down. It
    ''' sets no MaxHeight, no CausesValidation and no padding style, and with five entries the list
    ''' is short.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileTheme() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' As with the other builders, the page field is set before configuration, so MobileTheme
        ' refers to this instance.
        Me.MobileTheme = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileTheme"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control788(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 179291, 886, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the spacing and bold prompt placed before the PIN length drop-down. Nothing in the
    ''' literal is bound to data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control794() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & vbCrLf & "" & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "" & vbCrLf & "                    <strong>The Mobile Acc" &
            "ess Pin Number for user authentication must be a minimum length of:</strong>&nbsp" &
            ";<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180177, 202, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The PIN length choices run from 4 to 10 inclusive. Text and Value are the same digit string,
    ''' so the label the user picks is exactly the value posted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control796() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "4"
        __ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180535, 46, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control797() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180611, 46, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control798() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "6"
        __ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180687, 46, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control799() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "7"
        __ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180763, 46, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control800() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "8"
        __ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180839, 46, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control801() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "9"
        __ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180915, 46, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "10" is the only two-digit entry. Compared as strings, "10" sorts before "4", but compared
    ''' as numbers it is the largest.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control802() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180991, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the seven lengths in ascending order, 4 through 10. The first entry in the list is the
    ''' smallest allowed minimum.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control795(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control796
        __ctrl.Add(item)
        Dim item_1 As Global.Telerik.Web.UI.RadComboBoxItem
        item_1 = Me.__BuildControl__control797
        __ctrl.Add(item_1)
        Dim item_2 As Global.Telerik.Web.UI.RadComboBoxItem
        item_2 = Me.__BuildControl__control798
        __ctrl.Add(item_2)
        Dim item_3 As Global.Telerik.Web.UI.RadComboBoxItem
        item_3 = Me.__BuildControl__control799
        __ctrl.Add(item_3)
        Dim item_4 As Global.Telerik.Web.UI.RadComboBoxItem
        item_4 = Me.__BuildControl__control800
        __ctrl.Add(item_4)
        Dim item_5 As Global.Telerik.Web.UI.RadComboBoxItem
        item_5 = Me.__BuildControl__control801
        __ctrl.Add(item_5)
        Dim item_6 As Global.Telerik.Web.UI.RadComboBoxItem
        item_6 = Me.__BuildControl__control802
        __ctrl.Add(item_6)
    End Sub

    ''' <summary>
    ''' Builds the PIN length drop-down and fills it through control795. This drop-down is the only
    ''' one in this file without a style attribute.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileAccessPinCodeLength() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.MobileAccessPinCodeLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileAccessPinCodeLength"
        __ctrl.Skin = "Metro"
        ' The width is 45 pixels, against 330 for the other two drop-downs, which is room for one
        ' or two digits.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control795(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 180379, 782, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the spacing and bold prompt before the timeout box. The prompt gives the unit as
    ''' minutes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control803() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & vbCrLf & "" & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "" & vbCrLf & "                    <strong>The Inactivity" &
            " Timeout for Mobile Access is (mins):</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181161, 168, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a free-text box for the inactivity timeout. Unlike the three drop-downs it offers no
    ''' fixed choices, so blank or non-numeric text can be submitted and reaches the page as a
    ''' string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.MobileTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileTimeout"
        ' MaxLength 100 renders as the HTML maxlength attribute. It limits how many characters a
        ' browser lets the user type, but it does not make the value numeric.
        __ctrl.MaxLength = 100
        ' At 170 pixels, this box is narrower than the 330-pixel drop-downs and wider than the PIN
        ' length list.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 181329, 92, False})
        Return __ctrl
    End Function

End Class
End Namespace
