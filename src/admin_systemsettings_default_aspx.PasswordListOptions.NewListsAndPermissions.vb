' Builds the web controls for one block of password-list settings on a system-settings admin page:
' horizontal Yes/No radio lists, a three-way permission choice, two list-name text boxes, an info
' icon, and literal HTML labels that sit between them. Each control builder creates its control,
' stores it in the page field of the same name, applies the stylesheet skin, sets the ID and
' properties, fills items through a helper, and passes a five-slot trace array to
' __PageInspector_SetTraceData. Several literals open HTML tables that later literals close, so
' the markup balances only when they render in sequence.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the CopyMoveViewAllLists radio list with its options laid out side by side. The item
    ''' collection is filled by __BuildControl__control1022 before tracing, so the traced control
    ''' already holds its options.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlCopyMoveViewAllLists() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        ' The page field is assigned before any property is set, so the field, the traced object
        ' and the returned object are all this one instance.
        CopyMoveViewAllLists = built
        ' Applying the skin before the ID and layout lines lets those explicit settings override
        ' any skin value for the same property.
        built.ApplyStyleSheetSkin(Me)
        built.ID = "CopyMoveViewAllLists"
        ' Horizontal direction renders the options in one row instead of one per line.
        built.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1022(built.Items)
        ' Every traced control in this file uses a five-slot array: the control, Nothing, two
        ' integers and a Boolean. The Boolean is True in each LiteralControl builder and False in
        ' each other builder, as the values in this file show.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 212431
        traceData(3) = 305
        traceData(4) = False
        ' Tracing happens last, after all properties and items are set, so the recorded control
        ' reflects its final state.
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Literal HTML that ends the previous setting with two line breaks and opens the bold label
    ''' for the search-restriction option. The trailing &amp;nbsp; keeps whatever renders next from
    ''' touching the label text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1025() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When searching for users in order to grant them access to Password Lists, only show users who are in the same Security Groups as the person granting the access:</strong>&nbsp;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 212736
        traceData(3) = 251
        ' True here matches every other LiteralControl builder in this file.
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Builds the comment icon whose tooltip states that the search restriction applies to the
    ''' regular user interface and not to Security Administrators in the Administration area.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage4() As WebControls.Image
        Dim built As WebControls.Image = New WebControls.Image()
        ' Stored in the Image4 field before configuration, following the same order as the other
        ' builders.
        Image4 = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "Image4"
        ' The ~/ prefix is resolved against the application root at render time, so the path stays
        ' valid from whichever folder the page is served.
        built.ImageUrl = "~/images/comment.png"
        ' AbsMiddle lines up the image's middle with the middle of the text line, so the icon sits
        ' level with the bold label.
        built.ImageAlign = ImageAlign.AbsMiddle
        ' ToolTip renders as the image's title attribute, so the explanation appears only when the
        ' pointer rests on the icon.
        built.ToolTip = "This only applies to the main interface that regular users have access to, and does not affect Security Administrators whilst working in the 'Administration' area"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 212987
        traceData(3) = 268
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Short literal that breaks the line so the radio buttons that follow start on their own row.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1026() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 213255
        traceData(3) = 58
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Yes option; its value "True" is the text form of a Boolean, so the selected value can be
    ''' read back with Boolean.Parse.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1028() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option marked Selected, so on first render the No button is checked, SelectedIndex is 1
    ''' and SelectedValue is "False".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1029() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes first and No second; that order gives Yes index 0 and No index 1, and swapping the
    ''' two calls would swap the indices.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1027(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1028()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1029()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds RestrictUserSearchToCommonGroups, a horizontal Yes/No list that starts with No
    ''' checked through its second item.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRestrictUserSearchToCommonGroups() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        RestrictUserSearchToCommonGroups = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "RestrictUserSearchToCommonGroups"
        built.RepeatDirection = RepeatDirection.Horizontal
        ' Items are added after the ID and layout are set but before tracing, so the traced list
        ' already holds both options.
        __BuildControl__control1027(built.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 213313
        traceData(3) = 317
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Literal that closes the previous setting and opens a borderless table whose first,
    ''' top-aligned cell receives the AddPrivatePasswordList radio list. The cell stays open until
    ''' __BuildControl__control1034, and the table until __BuildControl__control1035.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1030() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                                                                      " & vbCrLf & "                        <strong>When a new User Account is added to Passwordstate, automatically create a Private Password List for the user:</strong><br />" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 213630
        traceData(3) = 478
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Yes option for the private-list setting, stored as "True".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1032() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option, preselected, so the list shows No checked until another choice is made.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1033() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1 to the collection passed in.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1031(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1032()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1033()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds AddPrivatePasswordList in the horizontal layout, floated left inside its table cell.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAddPrivatePasswordList() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        AddPrivatePasswordList = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "AddPrivatePasswordList"
        built.RepeatDirection = RepeatDirection.Horizontal
        ' The cast to IAttributeAccessor writes a raw style attribute onto the control's outer
        ' tag, bypassing the Style object, so "float: left;" is rendered exactly as given.
        CType(built, IAttributeAccessor).SetAttribute("style", "float: left;")
        ' The options are added after the float style, but both are in place before the list is
        ' traced and returned.
        __BuildControl__control1031(built.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 214108
        traceData(3) = 364
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Closes the radio list's cell, adds a 15px spacer cell padded with three non-breaking spaces,
    ''' and opens a vertically centred cell for the list-name prompt and text box.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1034() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                <td style=""vertical-align: middle;"">" & vbCrLf & "                                    And name the Private Password List:" & vbCrLf & "                                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 214472
        traceData(3) = 323
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Builds the text box for the private list's name, kept in the PrivatePasswordListTitle field.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPrivatePasswordListTitle() As TextBox
        Dim built As TextBox = New TextBox()
        PrivatePasswordListTitle = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "PrivatePasswordListTitle"
        ' MaxLength renders as the input's maxlength attribute, so the browser stops typing at 50
        ' characters.
        built.MaxLength = 50
        ' Unit with UnitType.Pixel renders as width:330px.
        built.Width = New Unit(330.0, UnitType.Pixel)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 214795
        traceData(3) = 101
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Ends the private-list row with the [FirstName]/[Surname] hint, closes the cell, row and
    ''' table opened in __BuildControl__control1030, then opens the same layout for the shared-list
    ''' setting. The leading space separates the hint from the text box.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1035() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                  " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new User Account is added to Passwordstate, automatically create a Shared Password List for the user:</strong><br />" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                     ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 214896
        traceData(3) = 581
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Yes option for the shared-list setting, value "True".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1037() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option, preselected, so SelectedValue is "False" until changed.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1038() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No, giving indices 0 and 1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1036(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1037()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1038()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds AddSharedPasswordList with the same layout and left float as AddPrivatePasswordList,
    ''' so the two rows render alike.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAddSharedPasswordList() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        AddSharedPasswordList = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "AddSharedPasswordList"
        built.RepeatDirection = RepeatDirection.Horizontal
        ' Same raw style attribute as the private-list radio list, rendered verbatim on the outer
        ' tag.
        CType(built, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control1036(built.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 215477
        traceData(3) = 363
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Mirrors __BuildControl__control1034 for the shared list: closes the radio cell, adds the
    ''' 15px spacer and opens the cell for the name prompt.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1039() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                <td style=""vertical-align: middle;"">" & vbCrLf & "                                    And name the Shared Password List:" & vbCrLf & "                                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 215840
        traceData(3) = 322
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Builds the shared list's name box, kept in the SharedPasswordListTitle field.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSharedPasswordListTitle() As TextBox
        Dim built As TextBox = New TextBox()
        SharedPasswordListTitle = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "SharedPasswordListTitle"
        ' The 50-character limit and 330px width match PrivatePasswordListTitle, so the two name
        ' boxes look and behave alike in the browser.
        built.MaxLength = 50
        built.Width = New Unit(330.0, UnitType.Pixel)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 216162
        traceData(3) = 100
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Ends the shared-list row with the variable hint, closes the table opened in
    ''' __BuildControl__control1035, and starts the label for showing the account-type label in
    ''' password grids.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1040() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                  " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Show the Account Types label next to the Image within each of the Password Grids:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 216262
        traceData(3) = 398
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Yes option, value "True".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1042() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option, preselected, so the list starts with SelectedIndex 1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1043() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1041(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1042()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1043()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds ShowAccountTypeLabel, a horizontal Yes/No list.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlShowAccountTypeLabel() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        ShowAccountTypeLabel = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "ShowAccountTypeLabel"
        built.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1041(built.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 216660
        traceData(3) = 305
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Literal label for hiding the 'Password Last Updated' column, ending in a line break so the
    ''' radio list starts below it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1044() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Hide the 'Password Last Updated' column on each of the Password Grids:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 216965
        traceData(3) = 213
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Yes option, value "True".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1046() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option; unlike the earlier pairs, neither item of this pair is marked Selected, so the
    ''' list renders with no button checked and SelectedIndex is -1 until a selection is assigned
    ''' after construction.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1047() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No, giving indices 0 and 1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1045(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1046()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1047()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds HideLastUpdatedColumn, a horizontal Yes/No list with no default choice.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHideLastUpdatedColumn() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        HideLastUpdatedColumn = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "HideLastUpdatedColumn"
        built.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1045(built.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 217178
        traceData(3) = 290
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Literal label for the permission given to the creator of a new Shared Password List.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1048() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new Shared Password List is created, apply the following permission to the user who created the list:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 217468
        traceData(3) = 251
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Value "A" labelled List Administrator and preselected, so on first render SelectedValue is
    ''' "A" and SelectedIndex is 0.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1050() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "A"
        item.Selected = True
        item.Text = "List Administrator"
        Return item
    End Function

    ''' <summary>
    ''' Value "M" labelled Modify.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1051() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Modify"
        Return item
    End Function

    ''' <summary>
    ''' Value "V" labelled View.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1052() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "V"
        item.Text = "View"
        Return item
    End Function

    ''' <summary>
    ''' Adds the three options in A, M, V order, so their indices are 0, 1 and 2. SelectedValue
    ''' returns the single letter, not the label, so renaming a label leaves the stored value
    ''' unchanged.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1049(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1050()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1051()
        __ctrl.Add(secondItem)
        Dim thirdItem As ListItem = __BuildControl__control1052()
        __ctrl.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' Builds NewPasswordListPermissions, the only radio list in this file with three options; they
    ''' render in one row.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlNewPasswordListPermissions() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        NewPasswordListPermissions = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "NewPasswordListPermissions"
        built.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1049(built.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 217719
        traceData(3) = 396
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Literal label for allowing lists and folders nested under Password Lists, including the
    ''' inline caution about confusion with folders and the 'Load On Demand' navigation tree.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1053() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to nest Password Lists and Folders beneath other Password Lists:</strong> (generally this is not recommended, as it can cause confusion between Folders and Password Lists, and it will prevent you from using the 'Load On Demand' feature for the Passwords Navigation Tree)" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 218115
        traceData(3) = 464
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Yes option, value "True".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1055() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option, not preselected.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1056() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No; with neither selected, the list starts with no button checked.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1054(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1055()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1056()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds NestedPasswordLists, a horizontal Yes/No list.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlNestedPasswordLists() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        NestedPasswordLists = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "NestedPasswordLists"
        built.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1054(built.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 218579
        traceData(3) = 288
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Literal label for allowing the same user or security group to be granted permissions more
    ''' than once on one Password or Password List.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1057() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>Allow permissions to be applied multiple times for a user/security group to the same Password or Password List:</strong><br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 218867
        traceData(3) = 253
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Yes option, value "True".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1059() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option, not preselected.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1060() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1058(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1059()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1060()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds AllowMultiplePermissions, a horizontal Yes/No list with no default choice.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAllowMultiplePermissions() As RadioButtonList
        Dim built As RadioButtonList = New RadioButtonList()
        AllowMultiplePermissions = built
        built.ApplyStyleSheetSkin(Me)
        built.ID = "AllowMultiplePermissions"
        built.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1058(built.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 219120
        traceData(3) = 293
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Literal label for letting users who are not administrators of a list view list and folder
    ''' permissions. It ends after a line break so the next control starts on a new row.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1061() As LiteralControl
        Dim built As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />    " & vbCrLf & vbCrLf & "                        <strong>Allow users to view Password List and Folder permissions when they are not Administrators of the Password List:</strong><br />" & vbCrLf & "                        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = built
        traceData(1) = Nothing
        traceData(2) = 219413
        traceData(3) = 232
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return built
    End Function

    ''' <summary>
    ''' Yes option, value "True".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1063() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option, not preselected.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1064() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the collection it is given with Yes at index 0 and No at index 1, neither preselected;
    ''' the caller supplies the collection, so the pair lands in whichever list is passed in.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1062(__ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1063()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1064()
        __ctrl.Add(secondItem)
    End Sub
End Class
End Namespace
