' Builds part of the system settings form: a report size drop-down, four Yes/No radio lists, a
' two-option sort list, a two-option URL display list, a text box for a purge interval, the static
' HTML labels between them, and the items of a document size drop-down. Each control function
' creates a new instance, stores it in the matching page field where there is one, applies the
' page's stylesheet skin before setting its own properties, and fills its item collection through
' a separate Sub. Item functions return single items, and the collection Subs append them in a
' fixed order that becomes the display order. The page fields hold the same instances that are
' returned, so the rest of the class sees exactly these controls.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Makes the 3.5 MB choice of the report size list. Value holds the megabyte figure times 1024
    ''' (3.5 × 1024 = 3584), while Text is only the label shown to the user.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control702() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The page's stylesheet skin is applied before Text and Value are set, so these explicit
        ' assignments win over anything the skin supplies; reversing the order would let the skin
        ' overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3.5 MB"
        __ctrl.Value = "3584"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168090, 54, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' 4.0 × 1024 = 4096. Neighbouring items differ by 512, which is half of 1024 and matches the
    ''' 0.5 MB step in the labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control703() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "4.0 MB"
        __ctrl.Value = "4096"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168174, 54, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' 4.5 × 1024 = 4608, using the same megabyte-times-1024 rule as the other report size items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control704() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "4.5 MB"
        __ctrl.Value = "4608"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168258, 54, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' 5.0 × 1024 = 5120. This is the last item the list filler appends, so it is the largest
    ''' report size offered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control705() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5.0 MB"
        __ctrl.Value = "5120"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168342, 54, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the report size list by calling the twelve item functions, __BuildControl__control694
    ''' through __BuildControl__control705, and appending each result at once. The drop-down shows
    ''' the items in this call order, so a new size must be inserted at the matching position to
    ''' keep the list ascending.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control693(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' One local variable is reused for every item. The collection keeps its own reference to
        ' each item, so reassigning the variable does not drop items that were already added.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control694()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control695()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control696()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control697()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control698()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control699()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control700()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control701()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control702()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control703()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control704()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control705()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the report size drop-down, sets its look, and attaches the twelve size items before
    ''' returning it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMaxReportSize() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        ' The page field is set before any configuration, so the field and the returned object are
        ' the same instance, and every later setting is visible through MaxReportSize.
        Me.MaxReportSize = __ctrl
        ' As with the items, the skin is applied first so that the ID, Width and Skin values below
        ' take precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaxReportSize"
        ' Skin selects the combo box's own visual theme by name. It is separate from the page
        ' stylesheet skin applied just above.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The style attribute is written as a raw attribute through IAttributeAccessor rather than
        ' through the typed Style properties, so the text "padding-top: 10px;" is rendered as
        ' given.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added to this combo box's own Items collection. This only works after the
        ' control exists, and it places the report sizes under MaxReportSize and nowhere else.
        Me.__BuildControl__control693(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167249, 1225, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static markup rendered verbatim: line breaks and then the bold label for the bad-password
    ''' setting. The closing &amp;nbsp; keeps a visible space after the label where plain whitespace
    ''' would collapse.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control706() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & _
                "                                          " & vbCrLf & vbCrLf & _
                "                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168474, 179, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the help icon. Its tooltip gives an example of a password that counts as bad.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        ' Stored in the Image1 field before configuration, the same way as the other named
        ' controls.
        Me.Image1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        ' The leading "~/" is resolved against the application root when the page renders, so the
        ' path does not depend on the folder this page lives in.
        __ctrl.ImageUrl = "~/images/comment.png"
        ' AbsMiddle lines up the middle of the icon with the middle of the surrounding text line.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' The tooltip is shown as hover text. The string is split in the middle of a word only for
        ' line length; the concatenated text is unbroken.
        __ctrl.ToolTip = "For example, Password01 would be a bad password as the word 'password' is deeme" & _
            "d to be bad"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168653, 196, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' A single line break that closes the label row, so the next control starts on its own line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control707() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168849, 28, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' ListItem is not a Control, so unlike the combo box items there is no skin or trace call, and
    ''' only Value and Text are set. "True" is the text Boolean.ToString gives for True and that
    ''' Boolean.Parse accepts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control709() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "False" is the Boolean text counterpart of the Yes item, shown to the user as No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control710() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Appends Yes before No, so Yes is index 0 and No is index 1. None of these items sets
    ''' Selected, so neither button starts checked from this code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control708(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control709()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control710()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No choice for regex matching of bad passwords. It follows the same order as
    ''' the other lists: create, store in the field, skin, configure, then fill.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUseRegExMatchingBadPasswords() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.UseRegExMatchingBadPasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UseRegExMatchingBadPasswords"
        ' Horizontal layout puts both options side by side on one row instead of stacking them.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control708(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168877, 285, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static label for the navigation tree sort option, followed by a line break so the radio list
    ''' that follows sits below it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control711() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & _
                vbCrLf & "                    <strong>In the Passwords Navigation Tree, sort alphabetically by:</" & _
                "strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169162, 168, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Value "True" is tied to the folders-first ordering. Only the wording differs from the
    ''' plain Yes items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control713() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Folders first, then Password Lists"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Value "False" sorts folders and lists together by name, ignoring node type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control714() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "Regardless of Folder/Password List node type"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The folders-first option is added first, so it is index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control712(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control713()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control714()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the navigation tree sort choice and attaches its two items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSortNavTree() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.SortNavTree = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortNavTree"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control712(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169330, 377, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static label for how URL columns display in grids. The run of spaces inside the string is
    ''' collapsed by HTML and does not affect layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control715() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & _
                "                                        " & "                                   " & vbCrLf & _
                "                    <strong>When displaying URL columns in grids, display the URL valu" & _
                "e as a:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169707, 245, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "True" selects the icon form of the hyperlink, which matches the field name
    ''' ShowIconForURLFields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control717() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Icon Hyperlink"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "False" selects a plain text hyperlink instead of the icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control718() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "Text Hyperlink"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The icon option is index 0 and the text option is index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control716(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control717()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control718()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the URL display choice. The values "True" and "False" answer whether to show the
    ''' icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowIconForURLFields() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.ShowIconForURLFields = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowIconForURLFields"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control716(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169952, 300, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static label for whether document uploads are allowed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control719() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />     " & vbCrLf & vbCrLf & _
                "                    <strong>Allow documents to be uploaded into Passwordstate:</s" & _
                "trong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170252, 160, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "True" allows document uploads.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control721() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "False" disallows document uploads.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control722() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes is added before No, matching the other Yes/No lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control720(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control721()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control722()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the document upload switch. It is configured like the other radio lists: horizontal
    ''' layout, two items, and no default selection from this code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowDocuments() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AllowDocuments = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowDocuments"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control720(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170412, 271, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static label for hiding the password value when a privileged account credential is edited.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control723() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & _
                vbCrLf & "                     <strong>On the screen Administration -" & _
                "> Privileged Account Credentials, hide the value of the password field when edit" & _
                "ing details for a Privileged Account Credential:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170683, 268, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "True" hides the password value during editing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control725() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "False" shows the password value during editing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control726() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes is index 0 and No is index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control724(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control725()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control726()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the switch that controls hiding passwords during credential editing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidePrivAccountPasswords() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.HidePrivAccountPasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HidePrivAccountPasswords"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control724(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170951, 293, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static label for limiting credential management to credentials the user was explicitly
    ''' given.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control727() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                        <br /><br />" & _
                vbCrLf & vbCrLf & "                    <strong>On the screen Administration -> " & _
                "Privileged Account Credentials, only allow the user to manage credentials they ha" & _
                "ve been explicitly given access to:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171244, 301, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "True" applies the restriction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control729() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "False" leaves the restriction off.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control730() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes is added before No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control728(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control729()
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control730()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the switch that controls the credential permission restriction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRestrictPrivAccountPerms() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.RestrictPrivAccountPerms = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RestrictPrivAccountPerms"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control728(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171545, 293, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static label for the discovery job history purge. The "(x)" in the text is the number of
    ''' days typed into the text box that follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control731() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                        <br /><br />" & _
                vbCrLf & vbCrLf & "                    <strong>Purge Discovery Job History older that (x) days:</strong>&n" & _
                "bsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171838, 203, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the day-count box for purging discovery job history. No Text is set here, so it
    ''' starts empty until something else fills it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPurgeDiscoveryHistory() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PurgeDiscoveryHistory = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PurgeDiscoveryHistory"
        ' The browser accepts at most two characters, so the largest all-digit entry is 99. An
        ' empty box is not prevented by this setting.
        __ctrl.MaxLength = 2
        ' At 130 pixels the box is narrower than the 225-pixel report size drop-down.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(130.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172041, 97, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static label for the upload size limit on documents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control732() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & _
                vbCrLf & vbCrLf & "                     <strong>Limit the size of documents which c" & _
                "an be uploaded to:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172138, 202, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "0" stands for no limit, as its label says. Any code comparing sizes against this list
    ''' has to treat zero as unlimited rather than as a zero-byte cap.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control734() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "No Restrictions"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172514, 60, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' In this list Value is the whole megabyte count: "1.0 MB" is "1", not 1024 as the report size
    ''' rule would give.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control735() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "1.0 MB"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172604, 51, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "2.0 MB" maps to "2", keeping the plain megabyte unit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control736() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "2.0 MB"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172685, 51, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "3.0 MB" maps to "3". The next item skips 4 and goes straight to 5.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control737() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3.0 MB"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172766, 51, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "5.0 MB" is "5" here, but the report size list stores the same label as "5120". The two
    ''' lists use different units, so their values cannot be swapped.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control738() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5.0 MB"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172847, 51, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "10.0 MB" maps to "10".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control739() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10.0 MB"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 172928, 53, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' "20.0 MB" maps to "20", the largest document size built by these item functions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control740() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20.0 MB"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 173011, 53, False)
        Return __ctrl
    End Function

End Class
End Namespace
