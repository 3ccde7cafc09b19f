' Builds the server controls for one block of the system settings page: six Yes/No radio lists,
' two password generator policy drop-downs, a bad-password rating drop-down, two numeric text
' boxes, and the literal HTML prompts placed between them. Each control builder creates its
' control and stores it in the matching page field before configuring it. It then applies the
' stylesheet skin, sets the ID and display properties, fills the items through a helper that adds
' them to the live collection in a fixed order, and registers the control with the page inspector
' trace. The literal builders emit prompt text and layout markup that only forms valid HTML when
' rendered in sequence around the input controls, because one literal opens a table cell that a
' later literal closes. Every choice made here reaches the server as a string: "True"/"False", "0"
' to "5", or free text typed into a box.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the Yes/No list for password visibility on the compare screen. Unlike four of the
    ''' other five radio lists in this file, AutoPostBack is not set here, so changing the choice
    ''' does not submit the page; the new selection only reaches the server with the next postback
    ''' raised by another control. DebuggerNonUserCode makes the debugger step over this builder
    ''' when only user code is being debugged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCompareScreenPasswordVisibility() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' The page field is assigned before any configuration, so the field and the returned
        ' object are the same instance, and code using the field sees every property set below.
        Me.CompareScreenPasswordVisibility = __ctrl
        ' The skin is applied first because properties assigned afterwards override values from
        ' the stylesheet theme; moving this call below the assignments would let the theme
        ' overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Postback data and view state are matched to the control through this ID, so renaming it
        ' without renaming every reference loses the restored selection.
        __ctrl.ID = "CompareScreenPasswordVisibility"
        ' Renders the options side by side in one row rather than one per line.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The helper receives the list's own Items collection and adds to it in place, so nothing
        ' needs to be copied back.
        Me.__BuildControl__control1087(__ctrl.Items)
        ' Hands the finished control to the page inspector trace; the numeric entries in the array
        ' are passed through as they are and are not read anywhere in this file.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 223886, 466, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1091() As Global.System.Web.UI.LiteralControl
        ' LiteralControl text is written to the response verbatim, without HTML encoding, so the
        ' br and strong tags render as markup. The trailing spaces only carry source indentation.
        ' This prompt introduces the ShowEmailPermalinks list that follows it.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Show the menu 'Copy or Email Password Permalink' in the Actions menu for Password records:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 224352, 207, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes option; its Value is the string "True", which is what SelectedValue returns when it is
    ''' chosen, not a Boolean.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1093() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No option; selecting it makes SelectedValue return the string "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1094() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes before No, so Yes sits at index 0 and No at index 1. Any code that selects by index
    ''' instead of by value depends on this order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1092(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1093()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1094()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list for the permalink menu. AutoPostBack is True, so each change of
    ''' selection submits the form at once, and the server sees the new value without waiting for a
    ''' save button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowEmailPermalinks() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowEmailPermalinks = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowEmailPermalinks"
        ' With AutoPostBack, clicking an option fires a client-side submit that raises the list's
        ' selection-changed event on the server.
        __ctrl.AutoPostBack = True
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Fills the list with the True/Yes and False/No pair built by the helper above.
        Me.__BuildControl__control1092(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 224559, 308, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1095() As Global.System.Web.UI.LiteralControl
        ' Prompt for the PreventPersonalGenerator list. It is rendered as raw HTML like the other
        ' literals, so any text added here must already be valid markup.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>Prevent users from using their 'Personal' Password Generator Policy settings:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 224867, 189, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes option for the personal generator restriction, value "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1097() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No option for the personal generator restriction, value "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1098() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same Yes-then-No ordering as the other pairs, so index 0 is "True" and index 1 is "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1096(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1097()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1098()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list that restricts personal generator policy settings. AutoPostBack is
    ''' True, so a change submits the page immediately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPreventPersonalGenerator() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.PreventPersonalGenerator = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreventPersonalGenerator"
        __ctrl.AutoPostBack = True
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items are added after the skin and ID are set, and a skin does not replace this
        ' collection.
        Me.__BuildControl__control1096(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 225056, 313, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1099() As Global.System.Web.UI.LiteralControl
        ' Prompt for the ExpireNowViewAccess list, emitted verbatim between the previous list and
        ' the next one.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to use the 'Expire Password Now' menu when they only have View access to the password:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 225369, 210, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes option, value "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1101() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No option, value "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1102() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the pair in the order Yes, No, giving the same index-to-value mapping as every other
    ''' Yes/No list here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1100(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1101()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1102()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list about the expire-now menu for users who only have view access.
    ''' AutoPostBack is True, so choosing an option posts the page back at once.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlExpireNowViewAccess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ExpireNowViewAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExpireNowViewAccess"
        __ctrl.AutoPostBack = True
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1100(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 225579, 308, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1103() As Global.System.Web.UI.LiteralControl
        ' Prompt for the CheckManagedSettings list. It is longer than the other prompts, but it is
        ' handled the same way: written out unencoded.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>When adding new password records where the Password List is configured for Password Resets, do you want to automatically check the Password Reset and Account Heartbeat checkboxes:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 225887, 291, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes option, value "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1105() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No option, value "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1106() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes first, then No; the list's SelectedValue is therefore "True" for index 0 and "False" for
    ''' index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1104(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1105()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1106()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list about pre-checking the reset and heartbeat boxes on new records.
    ''' AutoPostBack is True, so the page resubmits on each change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckManagedSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.CheckManagedSettings = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckManagedSettings"
        __ctrl.AutoPostBack = True
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1104(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226178, 309, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1107() As Global.System.Web.UI.LiteralControl
        ' Prompt for the DefaultPasswordGenerator drop-down. The "->" is written raw; browsers
        ' accept a bare ">" in text content.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator on the menu Tools -> Password Generator, select the following Password Generator Policy as the default:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226487, 243, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the drop-down for the default generator policy on the tools menu. No items are added
    ''' in this method, so it is empty when built, and its choices have to be bound or added before
    ''' the user can pick one. Selecting an entry posts the page back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDefaultPasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.DefaultPasswordGenerator = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DefaultPasswordGenerator"
        ' Sets a named Telerik skin after ApplyStyleSheetSkin, so this value wins over any skin
        ' set by the theme.
        __ctrl.Skin = "Metro"
        ' Fixed 300-pixel width; the toolbar drop-down below uses the same width, so the two line
        ' up.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        ' The postback raised by a selection skips page validation, so a change here is not
        ' blocked by invalid input elsewhere on the settings page.
        __ctrl.CausesValidation = False
        ' Caps the height of the opened drop-down at 220 pixels; longer lists scroll inside it
        ' instead of growing.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The style string goes through IAttributeAccessor as a raw attribute, adding top and
        ' right padding and a left float that none of the typed properties above express.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226730, 338, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1108() As Global.System.Web.UI.LiteralControl
        ' Opens a borderless table, a row and a second cell, and leaves that cell open. Whatever
        ' renders next, the PreventGeneratorChange list, lands inside the cell, and control1112
        ' supplies the closing tags, so these three must stay in this order.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <table style=""padding: 0px; border: 0px; padding-top: 5px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>And prevent users from selecting a different Policy</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 227068, 290, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes option, value "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1110() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No option, value "False".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1111() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No to the PreventGeneratorChange list, matching the index layout of the other
    ''' pairs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1109(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1110()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1111()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list that locks the default policy choice. Like the compare screen list,
    ''' it has no AutoPostBack, so its value is only submitted together with another postback. It
    ''' renders inside the table cell opened by control1108.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPreventGeneratorChange() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.PreventGeneratorChange = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreventGeneratorChange"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1109(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 227358, 327, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1112() As Global.System.Web.UI.LiteralControl
        ' The leading space and the closing td, tr and table tags finish the markup opened in
        ' control1108. Removing or reordering them would leave the table unclosed and pull the
        ' following prompt into the cell. The text then introduces the toolbar generator
        ' drop-down.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                                               " & vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator icon in the top right-hand side of the screen, use the following Password Generator settings to generate random passwords:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 227685, 425, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the drop-down for the generator used by the toolbar icon. It is configured the same
    ''' way as DefaultPasswordGenerator: Metro skin, 300 pixels wide, a 220-pixel drop-down, a
    ''' postback on selection without validation, and the same inline padding and float. It also
    ''' starts with no items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDefaultPasswordGeneratorToolbar() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.DefaultPasswordGeneratorToolbar = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DefaultPasswordGeneratorToolbar"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The left float from this style lets the following content flow beside the drop-down; the
        ' three br tags in the next literal move the prompt below it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228110, 345, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1113() As Global.System.Web.UI.LiteralControl
        ' Prompt for the bad-password rating drop-down, placed after the floated toolbar
        ' drop-down.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users add/edit passwords, alert them when a 'Bad Password' is specified and rate it as:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228455, 215, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First item in the rating list. Its value is "5", outside the 0 to 4 range used by the
    ''' strength levels that follow, so a check on the value can tell it apart from every rating.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1115() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Allow Bad Passwords"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228865, 64, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Very Poor"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228963, 54, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Weak"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229051, 49, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Average"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229134, 52, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Strong"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229220, 51, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Excellent"
        __ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229305, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the six items in this order: Allow Bad Passwords (5), Very Poor (0), Weak (1), Average
    ''' (2), Strong (3), Excellent (4). For each rating the index is its value plus one. For
    ''' example, picking Average gives SelectedIndex 3 and SelectedValue "2", while index 0 is the
    ''' "5" item. Reordering these calls changes the index mapping but not the values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1114(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1115()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1116()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1117()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1118()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1119()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1120()
        __ctrl.Add(__ctrl6)
    End Sub

    ''' <summary>
    ''' Builds the rating drop-down for bad passwords. It is narrower, at 225 pixels, and has
    ''' neither AutoPostBack nor a MaxHeight, so a selection is submitted only with another
    ''' postback, and the opened list uses the control's default height.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBadPasswordStrengthIndicator() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.BadPasswordStrengthIndicator = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BadPasswordStrengthIndicator"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Only top padding here, with no float, so the content after this drop-down starts on its
        ' own line rather than beside it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Unlike the two generator drop-downs, this one gets its full item list while it is being
        ' built.
        Me.__BuildControl__control1114(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228670, 775, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1121() As Global.System.Web.UI.LiteralControl
        ' Prompt for the clipboard timeout box, with a trailing note written as plain text after
        ' the strong element.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Automatically clear clipboard after the following specified number of seconds:</strong>&nbsp;(this is only possible in older versions of Internet Explorer)<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229445, 269, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the text box for the clipboard clearing timeout in seconds. The entry stays a string;
    ''' for example, typing "30" makes Text "30", and the suffix literal that follows tells users
    ''' that "0" disables clearing. Nothing here checks that the text is numeric.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAutoClearClipboard() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.AutoClearClipboard = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AutoClearClipboard"
        ' MaxLength is sent to the browser as the input's maxlength attribute; it limits typing
        ' there but is not checked on the server when the form is posted.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' A small top margin lines the box up below the br that ends the prompt.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229714, 121, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1122() As Global.System.Web.UI.LiteralControl
        ' Begins with "&nbsp;specify 0 to disable" so that it reads as a suffix on the same line
        ' as the AutoClearClipboard box; it must render immediately after that box. It then
        ' introduces the masking length box.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Passwords column in grids, show a fixed character length for the password i.e all records set to ***********:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 229835, 266, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the text box for a fixed mask length in the grids' Passwords column. A positive entry
    ''' is the number of mask characters shown for every record, and "0" shows each password's real
    ''' length, according to the suffix literal. The value is kept as unvalidated text, like the
    ''' clipboard box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordMaskingLength() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordMaskingLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordMaskingLength"
        ' Same 100-character browser-side limit as the clipboard box; no numeric range is enforced
        ' here.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 230101, 124, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1123() As Global.System.Web.UI.LiteralControl
        ' Its leading "&nbsp;specify 0 to show actual length" belongs to the PasswordMaskingLength
        ' box just before it, so the two must stay adjacent. It then introduces the fields to hide
        ' from access requests.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to show actual length" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users are 'Requesting Access' to passwords, hide the following fields due to possible sensitive information being stored in them:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 230225, 294, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds an option whose displayed text is the field name UserName and whose value is "True".
    ''' Unlike the Yes/No pairs, no "False" partner is built alongside it here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1125() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "UserName"
        Return __ctrl
    End Function
End Class
End Namespace
