' Builds an earlier part of the same branding form: a horizontal ShowBuilNoToAllUsers radio list,
' then fieldsets for the main page, the authentication dialogs and the mobile client, each with a
' 100-character title box and a logo preview. The main and dialog logo areas each add a
' "title"-class label, a preview image, a RadButton that only names a numbered browser-side
' restore function, and a single-file RadAsyncUpload whose per-upload client handlers carry the
' same number. Container builders append children through AddParsedSubObject in call order, which
' is the render order. Literal builders hold HTML fragments whose tags open in one literal and
' close in a later one.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the first radio option; a ListItem gets no stylesheet skin or trace call here, so the
    ''' builder only sets Value, Selected and Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control476() As Global.System.Web.UI.WebControls.ListItem

                        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

                        __ctrl = New Global.System.Web.UI.WebControls.ListItem

                        ' The value is the text "True", not a Boolean, so whatever reads the
                        ' list's selected value receives this string.
                        __ctrl.Value = "True"

                        ' Marking this item selected makes "All Users" the checked option on first
                        ' render; the second item leaves Selected at its default.
                        __ctrl.Selected = True

                        __ctrl.Text = "All Users"

                        Return __ctrl
                
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control477() As Global.System.Web.UI.WebControls.ListItem

                        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

                        __ctrl = New Global.System.Web.UI.WebControls.ListItem

                        ' Pairs with the "True" item; these two strings are the only values the
                        ' list offers.
                        __ctrl.Value = "False"

                        __ctrl.Text = "Only Security Administrators"

                        Return __ctrl
                
    End Function

    ''' <summary>
    ''' Adds the two options in order, which for a horizontal list is left to right: "All Users"
    ''' first, then "Only Security Administrators".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control475(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control476

        __ctrl.Add(listItem1)

        Dim listItem2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control477

        __ctrl.Add(listItem2)

    End Sub

    ''' <summary>
    ''' Builds the radio list; the ID is spelled ShowBuilNoToAllUsers both here and in the page
    ''' field, so any lookup by ID must match that spelling exactly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowBuilNoToAllUsers() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.ShowBuilNoToAllUsers = __ctrl

        ' Me.Page is passed where the MobileLogoAndBasePalette builders pass Me; on a Page the
        ' Page property returns the page itself, so both forms apply the same theme.
        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "ShowBuilNoToAllUsers"

        ' Horizontal direction lays the two options side by side instead of one per row.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        ' Options are added after ID and layout are set, into the list's own Items collection.
        Me.__BuildControl__control475(__ctrl.Items)

        ' Trace data for a server control, hence the False flag; the two ListItems above are never
        ' passed to this call.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120905, 353, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control478() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Closes the previous fieldset and opens "Main Page Title and Logo" with a
                        ' table whose 450px left cell starts with the page title prompt; that
                        ' cell, its row and the table are closed by the __BuildControl__control479
                        ' and __BuildControl__control480 literals.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br />" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Main Page Title and Logo</legend>" & vbCrLf & vbCrLf & "                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""vertical-align: top; width: 450px;"">" & vbCrLf & "                                         Please specify the main Page Title and Logo for the site.<br /><br />" & vbCrLf & "                                         <strong>Page Title Text:</strong> ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121258, 632, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the main page title box, placed right after the "Page Title Text:" prompt.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPageTitle() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.PageTitle = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "PageTitle"

        ' MaxLength renders as the input's maxlength attribute, so the browser stops typing at 100
        ' characters.
        __ctrl.MaxLength = 100

        ' Unit(300.0R, Pixel) gives 300px, the same width as the padding, dialog title and mobile
        ' title boxes.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121890, 87, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control479() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Closes the title cell, inserts a 25px spacer cell and opens the
                        ' right-hand cell with the label bottom padding prompt.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""vertical-align: top; width: 25px;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">" & vbCrLf & "                                        Provide the following bottom padding for any notification labels positioned to the right of the logo.<br /><br />" & vbCrLf & "                                        <strong>Label Bottom Padding:</strong> ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121977, 445, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the label bottom padding box: a plain text box with the same 100-character limit and
    ''' 300px width as the title boxes, and this builder sets no format on its content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHeaderColumnPadding() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HeaderColumnPadding = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "HeaderColumnPadding"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122422, 97, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control480() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Closes the padding cell, the row and the two-column table, leaving the
                        ' fieldset open for the title logo area below.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                           " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122519, 221, True})

                        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control481() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' The text TitleLabel shows, supplied as a child literal.
                        __ctrl = New Global.System.Web.UI.LiteralControl("Title Logo")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122799, 10, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the "title"-class label above the main logo preview.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTitleLabel() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.TitleLabel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "TitleLabel"

        __ctrl.CssClass = "title"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control481

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Handing the literal through IParserAccessor lets the Label take "Title Logo" as its
        ' content, the same way text between its tags in markup would.
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122740, 81, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control482() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Advises 208W x 24H for the main logo; AsyncUpload1's allowed extensions
                        ' also include .jpeg, which this text does not list.
                        __ctrl = New Global.System.Web.UI.LiteralControl(" (Recommended size = 208W x 24H, and either .png .gif or .jpg format)" & vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122821, 99, True})

                        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control483() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Whitespace inside LogoBaseColorDiv, ahead of the logo image.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123036, 34, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the main logo preview image; like the other HtmlImage builders here it gets no
    ''' ApplyStyleSheetSkin call, unlike the web controls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordstateLogo() As Global.System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage

        Me.PasswordstateLogo = __ctrl

        __ctrl.ID = "PasswordstateLogo"

        __ctrl.Src = ""

        __ctrl.Alt = "Passwordstate Home Page"

        ' Border 0 writes border="0" on the img element, so the preview is drawn without an image
        ' border.
        __ctrl.Border = 0

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123070, 93, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control484() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123163, 30, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the div around the main logo preview as a server control with an ID and a page field,
    ''' so page code can change its attributes; the dialog and mobile previews sit in plain literal
    ''' divs that page code cannot reach by ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLogoBaseColorDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.LogoBaseColorDiv = __ctrl

        __ctrl.ID = "LogoBaseColorDiv"

        ' The inline style sets a 1px border width but no border style or color and no background;
        ' the literal divs for the dialog and mobile logos spell those out.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px; border: 1px; margin-top: 5px; margin-bottom: 25px;")

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control483

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Children go in as whitespace, logo image, whitespace; the image builder also sets
        ' Me.PasswordstateLogo, so the field and the div's child are one object.
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlPasswordstateLogo

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control484

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122920, 279, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control485() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Whitespace between the logo div and the restore button.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123199, 32, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the main logo restore button; like the dialog one it only names a client function and
    ''' gets no server Click handler here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRestoreLogoButton() As Global.Telerik.Web.UI.RadButton

        Dim __ctrl As Global.Telerik.Web.UI.RadButton

        __ctrl = New Global.Telerik.Web.UI.RadButton

        Me.RestoreLogoButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "RestoreLogoButton"

        __ctrl.Skin = "Metro"

        __ctrl.Text = "Restore Default Logo"

        ' The suffix 1 matches onFileUploaded1 and OnFileUploadRemoved1 on AsyncUpload1, linking
        ' this button to the main logo upload by naming alone.
        __ctrl.OnClientClicked = "restoreButton1Pressed"

        ' Skipping validation keeps the restore from being blocked by invalid values elsewhere on
        ' the form.
        __ctrl.CausesValidation = False

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123231, 223, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control486() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123454, 32, True})

                        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control487(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)

        ' Sets only the Select caption for AsyncUpload1; the other upload captions stay at library
        ' defaults.
        __ctrl.Select = "Upload New Logo"

    End Sub

    ''' <summary>
    ''' Builds the main logo upload: one image file at a time, held as a temporary file for five
    ''' minutes, with its target in the logos folder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAsyncUpload1() As Global.Telerik.Web.UI.RadAsyncUpload

        Dim __ctrl As Global.Telerik.Web.UI.RadAsyncUpload

        __ctrl = New Global.Telerik.Web.UI.RadAsyncUpload

        Me.AsyncUpload1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "AsyncUpload1"

        __ctrl.Skin = "Metro"

        __ctrl.OnClientFileUploadFailed = "onUploadFailed"

        __ctrl.OnClientFileSelected = "onFileSelected"

        ' Uploaded and removed handlers carry suffix 1; the failure and selection handlers are the
        ' ones every upload here shares.
        __ctrl.OnClientFileUploaded = "onFileUploaded1"

        __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved1"

        __ctrl.MaxFileInputsCount = 1

        ' Same four extensions as AsyncUpload2 and AsyncUpload3, lower-case with a leading dot.
        __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}

        ' "00:05:00" parses as 0 h 5 min 0 s, that is 300 seconds.
        __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")

        ' AsyncUpload2 uses this same folder, so main and dialog logos share one directory, while
        ' the mobile upload targets "~/mobile/images/".
        __ctrl.TargetFolder = "~/images/logos/"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")

        ' Localization is filled last, from the control's own strings object.
        Me.__BuildControl__control487(__ctrl.Localization)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123486, 523, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control488() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Closes the main logo fieldset and opens the "Dialog Title and Logo for
                        ' Authentication Screens" fieldset, ending right before the DialogTitle
                        ' box.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Dialog Title and Logo for Authentication Screens</legend>" & vbCrLf & "                            Please specify the Page Title and Logo for any authentication Dialogs in Passwordstate.<br /><br />" & vbCrLf & "                            <strong>Dialog Title Text:</strong> ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124009, 455, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the dialog title box with the same 100-character limit and 300px width as the main
    ''' title box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDialogTitle() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.DialogTitle = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "DialogTitle"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124464, 89, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control489() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Line breaks between the dialog title box and the "Dialog Logo" label.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124553, 72, True})

                        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control490() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        __ctrl = New Global.System.Web.UI.LiteralControl("Dialog Logo")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124685, 11, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the "title"-class label above the dialog logo preview, filled from one literal child
    ''' like TitleLabel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDialogLabel() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.DialogLabel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "DialogLabel"

        __ctrl.CssClass = "title"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control490

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124625, 83, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control491() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Advises 225W x 30H for the dialog logo and opens a literal div with its
                        ' own solid border and white background; __BuildControl__control492 closes
                        ' it, so the two literals must stay matched.
                        __ctrl = New Global.System.Web.UI.LiteralControl(" (Recommended size = 225W x 30H, and either .png .gif or .jpg format)" & vbCrLf & "                            <div style=""padding: 10px; border: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & vbCrLf & "                                ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124708, 283, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the dialog logo preview image; it is meant to sit inside the literal div opened just
    ''' before it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDialogLogo() As Global.System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage

        Me.DialogLogo = __ctrl

        __ctrl.ID = "DialogLogo"

        __ctrl.Src = ""

        __ctrl.Alt = ""

        __ctrl.Border = 0

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124991, 63, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control492() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Closes the div whose start tag is in __BuildControl__control491, then
                        ' adds spacing before the restore button.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125054, 68, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the dialog logo restore button with the same text, skin and layout as the main one;
    ''' only the ID, field and client function differ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRestoreDialogLogoButton() As Global.Telerik.Web.UI.RadButton

        Dim __ctrl As Global.Telerik.Web.UI.RadButton

        __ctrl = New Global.Telerik.Web.UI.RadButton

        Me.RestoreDialogLogoButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "RestoreDialogLogoButton"

        __ctrl.Skin = "Metro"

        __ctrl.Text = "Restore Default Logo"

        ' The suffix 2 pairs it by name with AsyncUpload2's onFileUploaded2 and
        ' OnFileUploadRemoved2 handlers.
        __ctrl.OnClientClicked = "restoreButton2Pressed"

        __ctrl.CausesValidation = False

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125122, 229, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control493() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                             ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125351, 33, True})

                        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control494(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)

        ' Gives AsyncUpload2 the same "Upload New Logo" Select caption as the other uploads.
        __ctrl.Select = "Upload New Logo"

    End Sub

    ''' <summary>
    ''' Builds the dialog logo upload; every setting matches AsyncUpload1 except the ID, the field
    ''' and the two per-upload client handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAsyncUpload2() As Global.Telerik.Web.UI.RadAsyncUpload

        Dim __ctrl As Global.Telerik.Web.UI.RadAsyncUpload

        __ctrl = New Global.Telerik.Web.UI.RadAsyncUpload

        Me.AsyncUpload2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "AsyncUpload2"

        __ctrl.Skin = "Metro"

        __ctrl.OnClientFileUploadFailed = "onUploadFailed"

        __ctrl.OnClientFileSelected = "onFileSelected"

        ' Uploaded and removed handlers carry suffix 2; failure and selection handlers are the
        ' shared ones.
        __ctrl.OnClientFileUploaded = "onFileUploaded2"

        __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved2"

        __ctrl.MaxFileInputsCount = 1

        __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}

        __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")

        __ctrl.TargetFolder = "~/images/logos/"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")

        Me.__BuildControl__control494(__ctrl.Localization)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125384, 523, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control495() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Closes the dialog fieldset and opens the "Mobile Client Title and Logo"
                        ' fieldset, ending right before the MobileTitle box.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf & "                         " & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Mobile Client Title and Logo</legend>" & vbCrLf & "                            Please specify the Logo you would like to use for the Passwordstate Mobile Client." & vbCrLf & "                            <br /><br />" & vbCrLf & "                             <strong>Page Title Text:</strong> ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125907, 460, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the mobile title box, again capped at 100 characters and 300px wide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileTitle() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.MobileTitle = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "MobileTitle"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126367, 89, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control496() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Line breaks between the mobile title box and the mobile logo label.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126456, 72, True})

                        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control497() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        __ctrl = New Global.System.Web.UI.LiteralControl("Mobile Client Logo")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126583, 18, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds Label4 the same way as TitleLabel and DialogLabel: CssClass "title" and one literal
    ''' child holding the caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label4 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "Label4"

        __ctrl.CssClass = "title"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control497

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126528, 85, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control498() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Advises 240W x 26H for the mobile logo and opens the same bordered white
                        ' div as the dialog area; __BuildControl__control499 closes it.
                        __ctrl = New Global.System.Web.UI.LiteralControl(" (Recommended size = 240W x 26H, and either .png .gif or .jpg format)" & vbCrLf & "                            <div style=""padding: 10px; border: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & vbCrLf & "                                ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126613, 283, True})

                        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the mobile logo preview image; the mobile area's restore button and upload are built
    ''' by the MobileLogoAndBasePalette builders as RestoreMobileLogoButton and AsyncUpload3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileLogo() As Global.System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage

        Me.MobileLogo = __ctrl

        __ctrl.ID = "MobileLogo"

        __ctrl.Src = ""

        __ctrl.Alt = ""

        __ctrl.Border = 0

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126896, 63, False})

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control499() As Global.System.Web.UI.LiteralControl

                        Dim __ctrl As Global.System.Web.UI.LiteralControl

                        ' Closes the div whose start tag is in __BuildControl__control498, so the
                        ' two literals must be changed as a pair.
                        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")

                        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126959, 68, True})

                        Return __ctrl

    End Function

End Class
End Namespace
