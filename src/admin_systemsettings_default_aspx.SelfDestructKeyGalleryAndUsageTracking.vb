' Builds the controls for the self-destruct message settings tab of the system settings admin
' page, and the controls inside the usage tracking tab that follows it. Each builder creates one
' control and stores it in the page's matching field. Where needed, it applies the page skin, sets
' properties and adds child markup or controls through IParserAccessor.AddParsedSubObject. It then
' passes the control to __PageInspector_SetTraceData and returns it.
' __BuildControlSelfDestructPageView assembles the tab by calling builders in sequence, so the
' order of those calls is the order in which text and controls render. Item lists and nested
' settings objects are filled by Sub builders, which receive a collection or settings object that
' already belongs to the parent control.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the link button for a new self-destruct key. It is assigned to the
    ''' GenerateNewSelfDestructKeyButton field first, so page code that refers to that field sees
    ''' this instance.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewSelfDestructKeyButton() As LinkButton
        Dim button As New LinkButton()
        GenerateNewSelfDestructKeyButton = button
        ' Applies the page theme's skin before the explicit properties below are set, so the
        ' values set here take precedence over the skin's.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GenerateNewSelfDestructKeyButton"
        button.CssClass = "stLink2"
        ' With validation off, a click posts back without running validators on the other inputs
        ' of the settings page.
        button.CausesValidation = False
        Dim literal As LiteralControl = __BuildControl__control1220()
        ' Adding the literal as a parsed sub-object makes it the button's inner content, which is
        ' the link text shown to the user.
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        ' Every server control and literal built here is passed to this call before it is
        ' returned. Literals pass True as the last array element, while the button, combo box,
        ' items, gallery, panel, page view, list and divs pass False.
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 258475, 146, False})
        Return button
    End Function

    ''' <summary>
    ''' Static markup that follows the key button. It ends the key table and fieldset, adds the logo
    ''' fieldset with its file-placement instructions, and opens the color scheme fieldset that the
    ''' CSS combo box renders inside.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1221() As LiteralControl
        ' Doubled quotes are escaped quote characters, and vbCrLf joins the lines so the emitted
        ' HTML keeps its line breaks.
        Dim literal As New LiteralControl(vbCrLf &
            "                                    <br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Changing this key will also require you to change the 'Web.config' file in the Self Destruct Message site's folder.<br />" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            vbCrLf &
            "                             </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />" & vbCrLf &
            "                        " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Self Destruct Site Logo</legend>" & vbCrLf &
            " " & vbCrLf &
            "                            If you would like to use your own Logo for the Self Destruct Message site, you can manually copy across a new file to one of the paths below - the file needs to be called logo.png and the recommended dimensions are 360W x 75H." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Embedded Site:</strong> If you are using the embedded Self Destruct Site within your Passwordstate folder, you can copy the file to 'c:\inetpub\passwordstate\selfdestruct\content\assets\images' <br />" & vbCrLf &
            "                            <strong>Separate Site:</strong> If you have installed the Self Destruct Message site separately, you can copy the file to 'c:\inetpub\passwordstateselfdestruct\content\assets\images' <br /><br />" & vbCrLf &
            "                                                    " & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Color Scheme, Background Image & Custom CSS</legend>" & vbCrLf &
            "                              Please select the color scheme and background image you would like to show on the Self Destruct Message Site.                    " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            If you would like to customize certain CSS for the Self Destruct site, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/content/assets/css/global</strong> folder within your Self Destruct folder. " & vbCrLf &
            "                            You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in the Self Destruct Site. " & vbCrLf &
            vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                             ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258621, 2363, True})
        Return literal
    End Function

    ''' <summary>
    ''' Each color item pairs a display name in Text with a stylesheet file name in Value, so the
    ''' value a page reads back from the combo box is a .css file name rather than the color label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1223() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Blue"
        item.Value = "default.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 261226, 59, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1224() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyan"
        item.Value = "cyan.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 261323, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1225() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Dark Cyan"
        item.Value = "dark-cyan.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 261417, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1226() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Dark Green"
        item.Value = "dark-green.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 261521, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1227() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Deep Orange"
        item.Value = "deep-orange.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 261627, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1228() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Gray"
        item.Value = "gray.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 261735, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1229() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Orange"
        item.Value = "orange.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 261829, 60, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1230() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Pink"
        item.Value = "pink.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 261927, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the eight color items to the combo box's existing Items collection in a fixed order,
    ''' which is the order they appear in the drop-down list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1222(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(__BuildControl__control1223())
        __ctrl.Add(__BuildControl__control1224())
        __ctrl.Add(__BuildControl__control1225())
        __ctrl.Add(__BuildControl__control1226())
        __ctrl.Add(__BuildControl__control1227())
        __ctrl.Add(__BuildControl__control1228())
        __ctrl.Add(__BuildControl__control1229())
        __ctrl.Add(__BuildControl__control1230())
    End Sub

    ''' <summary>
    ''' Builds the color scheme selector. Properties are set before the items are added, and the
    ''' items come from __BuildControl__control1222 acting on combo.Items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructCSSFile() As RadComboBox
        Dim combo As New RadComboBox()
        SelfDestructCSSFile = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SelfDestructCSSFile"
        ' The Metro skin is set explicitly on the control, in addition to the page skin applied
        ' above.
        combo.Skin = "Metro"
        combo.Width = New Unit(180.0, UnitType.Pixel)
        ' MaxHeight caps the drop-down at 220 pixels, so the list scrolls if its eight items need
        ' more room.
        combo.MaxHeight = New Unit(220.0, UnitType.Pixel)
        ' AutoPostBack makes each change of selection post the page back at once instead of
        ' waiting for a save action.
        combo.AutoPostBack = True
        ' Setting the style through IAttributeAccessor writes it as a raw attribute, so the
        ' !important declaration reaches the browser unchanged.
        DirectCast(combo, IAttributeAccessor).SetAttribute("style", "margin-bottom: 3px !important;")
        __BuildControl__control1222(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 260984, 1093, False})
        Return combo
    End Function

    ''' <summary>
    ''' Opens a div with classes wrap, demo-container and size-medium, then a div with class
    ''' galleries. Both are closed by the markup in __BuildControl__control1237, with galleriesPanel
    ''' nested between them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1231() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                   " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <div class=""wrap demo-container size-medium"">" & vbCrLf &
            "                                <div class=""galleries"">" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 262077, 249, True})
        Return literal
    End Function

    ''' <summary>
    ''' Whitespace-only literal that keeps the indentation before the gallery inside the panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1232() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 262393, 42, True})
        Return literal
    End Function

    ''' <summary>
    ''' Fills the gallery's image area settings in place: the area is 500 pixels tall and shows no
    ''' next or previous buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1233(ByVal __ctrl As ImageGalleryImageAreaSettings)
        __ctrl.Height = New Unit(500.0, UnitType.Pixel)
        __ctrl.ShowNextPrevImageButtons = False
    End Sub

    ''' <summary>
    ''' Names the client-side JavaScript function run when the gallery navigates. The name is
    ''' resolved in the browser, so a function called imageNavigate must exist on the rendered page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1235(ByVal __ctrl As ImageGalleryClientEvents)
        __ctrl.OnNavigating = "imageNavigate"
    End Sub

    ''' <summary>
    ''' Passes the ClientEvents object of the gallery's client settings to the builder above, so the
    ''' event name is stored on the gallery itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1234(ByVal __ctrl As ImageGalleryClientSettings)
        __BuildControl__control1235(__ctrl.ClientEvents)
    End Sub

    ''' <summary>
    ''' Builds the background image gallery with the lightweight render mode, a thumbnail display
    ''' area and a width of 870 pixels. Its images come from a folder path that starts at the site
    ''' root.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadImageGallery1() As RadImageGallery
        Dim gallery As New RadImageGallery()
        RadImageGallery1 = gallery
        gallery.ApplyStyleSheetSkin(Me)
        gallery.RenderMode = Telerik.Web.UI.RenderMode.Lightweight
        gallery.ID = "RadImageGallery1"
        gallery.DisplayAreaMode = ImageGalleryDisplayAreaMode.Thumbnails
        gallery.Width = New Unit(870.0, UnitType.Pixel)
        gallery.Visible = True
        gallery.ImagesFolderPath = "/images/selfdestruct"
        ' Both settings objects belong to the gallery already and are changed in place, so no
        ' assignment back to the gallery is needed.
        __BuildControl__control1233(gallery.ImageAreaSettings)
        __BuildControl__control1234(gallery.ClientSettings)
        Me.__PageInspector_SetTraceData(New Object() {gallery, Nothing, 262435, 585, False})
        Return gallery
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1236() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 263020, 38, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the panel that holds the gallery. Its children are added in the order whitespace,
    ''' gallery, whitespace, which is their render order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlgalleriesPanel() As Panel
        Dim panel As New Panel()
        galleriesPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "galleriesPanel"
        ' This gives the panel the same galleries class as the literal div that encloses it, so
        ' CSS rules for that class apply to both elements.
        panel.CssClass = "galleries"
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(__BuildControl__control1232())
        parser.AddParsedSubObject(__BuildControlRadImageGallery1())
        parser.AddParsedSubObject(__BuildControl__control1236())
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 262326, 744, False})
        Return panel
    End Function

    ''' <summary>
    ''' The two closing div tags end the wrapper divs opened in __BuildControl__control1231. The
    ''' fieldset tag ends the color scheme fieldset opened in __BuildControl__control1221.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1237() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                </div>" & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 263070, 191, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the self-destruct tab by alternating literal markup with server controls. Each
    ''' builder call also fills its page field, so those fields are set only after this method has
    ''' run. Moving a call moves that element in the rendered page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructPageView() As RadPageView
        Dim pageView As New RadPageView()
        SelfDestructPageView = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "SelfDestructPageView"
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(__BuildControl__control1196())
        parser.AddParsedSubObject(__BuildControlSelfDestructManualButton())
        parser.AddParsedSubObject(__BuildControl__control1198())
        parser.AddParsedSubObject(__BuildControlDownloadSelfDestructButton())
        parser.AddParsedSubObject(__BuildControl__control1200())
        parser.AddParsedSubObject(__BuildControlSelfDestructForcePassphrase())
        parser.AddParsedSubObject(__BuildControl__control1204())
        parser.AddParsedSubObject(__BuildControlSelfDestructSeePhassphrase())
        parser.AddParsedSubObject(__BuildControl__control1208())
        parser.AddParsedSubObject(__BuildControlAllowSelfDestructViaAPI())
        parser.AddParsedSubObject(__BuildControl__control1212())
        parser.AddParsedSubObject(__BuildControlSendSelfDestructMessagesButton())
        parser.AddParsedSubObject(__BuildControl__control1213())
        parser.AddParsedSubObject(__BuildControlLabel6())
        parser.AddParsedSubObject(__BuildControl__control1214())
        parser.AddParsedSubObject(__BuildControlSelfDestructDefaultPassphrase())
        parser.AddParsedSubObject(__BuildControl__control1215())
        parser.AddParsedSubObject(__BuildControlLabel7())
        parser.AddParsedSubObject(__BuildControl__control1216())
        parser.AddParsedSubObject(__BuildControlSelfDestructURL())
        parser.AddParsedSubObject(__BuildControl__control1217())
        parser.AddParsedSubObject(__BuildControlLabel8())
        parser.AddParsedSubObject(__BuildControl__control1218())
        parser.AddParsedSubObject(__BuildControlSelfDestructEncryptionKey())
        parser.AddParsedSubObject(__BuildControl__control1219())
        ' The key button, its warning text, the CSS combo box, the gallery markup and the gallery
        ' panel are added one after another. Each literal opens or closes markup that the next
        ' control relies on.
        parser.AddParsedSubObject(__BuildControlGenerateNewSelfDestructKeyButton())
        parser.AddParsedSubObject(__BuildControl__control1221())
        parser.AddParsedSubObject(__BuildControlSelfDestructCSSFile())
        parser.AddParsedSubObject(__BuildControl__control1231())
        parser.AddParsedSubObject(__BuildControlgalleriesPanel())
        parser.AddParsedSubObject(__BuildControl__control1237())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 252011, 11272, False})
        Return pageView
    End Function

    ''' <summary>
    ''' The HTML comments in this literal are sent to the browser as text and mark where one tab
    ''' ends and the usage tracking tab begins.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1238() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                <!-- End of Self Destruct Messages Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Usage Tracking Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 263283, 138, True})
        Return literal
    End Function

    ''' <summary>
    ''' Whitespace-only literal that sets the indentation before the usage tracking div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1239() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 263480, 22, True})
        Return literal
    End Function

    ''' <summary>
    ''' Introductory text for the usage tracking div, ending with the label that precedes the
    ''' position radio buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1240() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                    <br />" & vbCrLf &
            "                    It's possible to track usage statistics (web page visits) to the Passwordstate web site, by adding your own custom JavaScript code below, and select the position on the page where you want the code to be inserted. The code will be inserted on the main /default.aspx page." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                     <strong>Insert the JavaScript code below:</strong>&nbsp;" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 263567, 464, True})
        Return literal
    End Function

    ''' <summary>
    ''' List items are not controls, so these builders neither apply a skin nor call the trace
    ''' method. Value "0" is the only item marked as selected, which makes no code insertion the
    ''' default choice.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1242() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do not insert any code"
        Return item
    End Function

    ''' <summary>
    ''' Values "1" to "3" each name an insertion point in the page markup, described by the matching
    ''' Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1243() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Just after the beginning of the HEAD tag"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1244() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Just before the end of the HEAD tag"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1245() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Just before the end of the BODY tag"
        Return item
    End Function

    ''' <summary>
    ''' Adds the four position items in value order 0 to 3, which is also the left-to-right order of
    ''' the radio buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1241(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control1242())
        __ctrl.Add(__BuildControl__control1243())
        __ctrl.Add(__BuildControl__control1244())
        __ctrl.Add(__BuildControl__control1245())
    End Sub

    ''' <summary>
    ''' Builds the radio list for the tracking code position, laid out horizontally. It has no
    ''' AutoPostBack, so the chosen value reaches the server only with the page's next postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTrackingCodePosition() As RadioButtonList
        Dim list As New RadioButtonList()
        TrackingCodePosition = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "TrackingCodePosition"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1241(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 264031, 583, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1246() As LiteralControl
        Dim literal As New LiteralControl("                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 264614, 74, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds a div with the server ID editor and no children, so it renders as an empty element.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControleditor() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        editor = div
        div.ID = "editor"
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 264688, 38, False})
        Return div
    End Function

    ''' <summary>
    ''' Spacer markup placed between the editor div and the end of the usage tracking div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1247() As LiteralControl
        Dim literal As New LiteralControl("  " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    " & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 264726, 74, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the padded container for the usage tracking tab. Its children are added in the order
    ''' intro text, position radio list, spacer, editor div and final spacer.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUsageTrackingDIV() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        UsageTrackingDIV = div
        div.ID = "UsageTrackingDIV"
        ' On an HtmlGenericControl, SetAttribute writes to its Attributes collection, and that
        ' collection is rendered on the div tag as given.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "padding: 10px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control1240())
        parser.AddParsedSubObject(__BuildControlTrackingCodePosition())
        parser.AddParsedSubObject(__BuildControl__control1246())
        parser.AddParsedSubObject(__BuildControleditor())
        parser.AddParsedSubObject(__BuildControl__control1247())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 263502, 1304, False})
        Return div
    End Function
End Class
End Namespace
