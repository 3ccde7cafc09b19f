' Builds part of the admin system-settings page's branding form: the mobile logo's restore button
' and single-file upload, the Base Color fieldset whose AJAX panel holds a palette drop-down and a
' color picker preview, and the start of the Page Background Color fieldset. Each builder creates
' one control, sets its properties, stores named controls in the matching page field and returns
' the control to its caller. Container builders call child builders and append the results through
' IParserAccessor.AddParsedSubObject, so call order is render order. Literal builders carry HTML
' fragments whose tags open in one literal and close in a later one.
Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Builds the button that restores the mobile logo. DebuggerNonUserCode makes the debugger
        ''' step over this builder, as it does for every builder in this file. The button only names
        ''' a browser-side function and gets no server Click handler in this method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRestoreMobileLogoButton() As Global.Telerik.Web.UI.RadButton
            Dim __ctrl As Global.Telerik.Web.UI.RadButton
            __ctrl = New Global.Telerik.Web.UI.RadButton()
            ' The page field is assigned before any property is set, so code elsewhere in the page
            ' class reaches this same instance once the builder has run.
            Me.RestoreMobileLogoButton = __ctrl
            ' Stylesheet-skin values from the page theme are applied first; the explicit
            ' assignments that follow run afterwards and therefore override any theme value for
            ' the same property.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RestoreMobileLogoButton"
            ' "Metro" is the Telerik skin name given to the button, upload, drop-down and color
            ' picker in this file; changing it on one control alone makes that control look unlike
            ' its neighbours.
            __ctrl.Skin = "Metro"
            __ctrl.Text = "Restore Mobile Logo"
            ' OnClientClicked holds the name of a browser-side function, so renaming that function
            ' means changing this string too; the suffix 3 matches the onFileUploaded3 and
            ' OnFileUploadRemoved3 handlers given to AsyncUpload3 below.
            __ctrl.OnClientClicked = "restoreButton3Pressed"
            ' With CausesValidation off, a click does not run the page's validators, so an invalid
            ' value elsewhere on the settings form cannot block the restore.
            __ctrl.CausesValidation = False
            ' The style attribute is set through IAttributeAccessor so it is written as-is into
            ' the markup; float left plus a 5px right margin places the button beside the upload
            ' control, which floats left as well.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
            ' The trace call receives the control, Nothing, two fixed integers and a flag; in this
            ' file the flag is True for every LiteralControl and False for every other control, so
            ' a new builder should follow the same pattern.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127027, 228, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control500() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' A whitespace-only literal between the restore button and the upload control; it
            ' affects only the spacing of the emitted markup.
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                             ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127255, 33, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Only the Select caption of the upload's localization strings is overridden; the other
        ''' captions keep the library defaults. It is called from the AsyncUpload3 builder with that
        ''' control's own Localization object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control501(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
            __ctrl.Select = "Upload New Logo"
        End Sub

        ''' <summary>
        ''' Builds the mobile logo upload, which takes one image file at a time and sends it to the
        ''' mobile images folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAsyncUpload3() As Global.Telerik.Web.UI.RadAsyncUpload
            Dim __ctrl As Global.Telerik.Web.UI.RadAsyncUpload
            __ctrl = New Global.Telerik.Web.UI.RadAsyncUpload()
            Me.AsyncUpload3 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AsyncUpload3"
            __ctrl.Skin = "Metro"
            ' onUploadFailed and onFileSelected are also used by AsyncUpload1 and AsyncUpload2 in
            ' the titles-and-logos builders, while the uploaded and removed handlers carry this
            ' control's suffix 3, so per-upload behavior lives in those two functions.
            __ctrl.OnClientFileUploadFailed = "onUploadFailed"
            __ctrl.OnClientFileSelected = "onFileSelected"
            __ctrl.OnClientFileUploaded = "onFileUploaded3"
            __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved3"
            ' A limit of 1 keeps a single file input, so only one logo can be queued in this
            ' upload at a time.
            __ctrl.MaxFileInputsCount = 1
            ' Uploads are checked against this list; .jpeg is listed apart from .jpg, so removing
            ' either entry rejects files with that spelling.
            __ctrl.AllowedFileExtensions = New String() {
                    ".png",
                    ".gif",
                    ".jpg",
                    ".jpeg"}
            ' TimeSpan.Parse reads "00:05:00" as hours:minutes:seconds, that is 0 h 5 min 0 s =
            ' 300 seconds for an uploaded temporary file to remain.
            __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
            ' App-relative path resolved against the site root; the main and dialog logo uploads
            ' use "~/images/logos/" instead, so mobile logos are kept apart from them.
            __ctrl.TargetFolder = "~/mobile/images/"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
            ' Localization is filled after the other settings, using the strings object the
            ' control already owns rather than a new one.
            __BuildControl__control501(__ctrl.Localization)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127288, 524, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control502() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Closes the mobile logo fieldset and opens a layout table whose first cell holds the
            ' Base Color fieldset and a nested palette table; those open tags are closed in the
            ' __BuildControl__control527 and __BuildControl__control528 literals, so the three
            ' must be edited together.
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                        </fieldset>" & vbCrLf &
                "                         " & vbCrLf &
                "                        <br />" & vbCrLf &
                vbCrLf &
                "                        <table style=""border: 0px"">" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                    <fieldset style=""width: 360px; height: 330px;"">" & vbCrLf &
                "                                    <legend class=""title"">Base Color</legend>" & vbCrLf &
                "                                        Please select the Base Color to use throughout Passwordstate.<br /><br />" & vbCrLf &
                "                                        <strong>Color Palette</strong>" & vbCrLf &
                "                                        <table style=""border: 0px;"">" & vbCrLf &
                "                                            <tr>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127812, 848, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control503() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Whitespace literal that becomes the first child of BaseColorPalettePanel, ahead of
            ' the drop-down.
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128724, 46, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' First of twenty item builders, __BuildControl__control505 to __BuildControl__control524,
        ''' that differ only in the palette name; Text and Value are the same string, so the
        ''' selected value equals the name shown in the list.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control505() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Apex"
            __ctrl.Value = "Apex"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129001, 52, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control506() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Aspect"
            __ctrl.Value = "Aspect"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129103, 56, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control507() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Civic"
            __ctrl.Value = "Civic"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129209, 54, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control508() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Concourse"
            __ctrl.Value = "Concourse"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129313, 62, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control509() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Equity"
            __ctrl.Value = "Equity"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129425, 56, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control510() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Flow"
            __ctrl.Value = "Flow"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129531, 52, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control511() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Foundry"
            __ctrl.Value = "Foundry"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129633, 58, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control512() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            ' Median shares its name with ColorPreset.Median, the Preset set on BasePalettePreview
            ' further down.
            __ctrl.Text = "Median"
            __ctrl.Value = "Median"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129741, 56, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control513() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            ' Metro is also the Skin string on this file's Telerik controls, but here it is just
            ' another Text and Value pair in the palette list.
            __ctrl.Text = "Metro"
            __ctrl.Value = "Metro"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129847, 54, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control514() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Module"
            __ctrl.Value = "Module"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 129951, 56, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control515() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Office"
            __ctrl.Value = "Office"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130057, 56, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control516() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Opulent"
            __ctrl.Value = "Opulent"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130163, 58, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control517() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Oriel"
            __ctrl.Value = "Oriel"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130271, 54, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control518() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Origin"
            __ctrl.Value = "Origin"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130375, 56, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control519() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Paper"
            __ctrl.Value = "Paper"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130481, 54, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control520() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Solstice"
            __ctrl.Value = "Solstice"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130585, 60, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control521() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Technic"
            __ctrl.Value = "Technic"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130695, 58, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control522() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Trek"
            __ctrl.Value = "Trek"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130803, 52, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control523() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Urban"
            __ctrl.Value = "Urban"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 130905, 54, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Verve is the last of the twenty items, matching the alphabetical run that starts with
        ''' Apex.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control524() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Verve"
            __ctrl.Value = "Verve"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131009, 54, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the drop-down's item collection in alphabetical order, which is the order the user
        ''' sees; a new palette needs its own item builder plus an Add call placed where it should
        ''' appear. Each call builds a fresh item object, so no item is shared with another
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control504(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            Dim __item As Global.Telerik.Web.UI.RadComboBoxItem
            __item = __BuildControl__control505()
            __ctrl.Add(__item)

            __item = __BuildControl__control506()
            __ctrl.Add(__item)

            __item = __BuildControl__control507()
            __ctrl.Add(__item)

            __item = __BuildControl__control508()
            __ctrl.Add(__item)

            __item = __BuildControl__control509()
            __ctrl.Add(__item)

            __item = __BuildControl__control510()
            __ctrl.Add(__item)

            __item = __BuildControl__control511()
            __ctrl.Add(__item)

            __item = __BuildControl__control512()
            __ctrl.Add(__item)

            __item = __BuildControl__control513()
            __ctrl.Add(__item)

            __item = __BuildControl__control514()
            __ctrl.Add(__item)

            __item = __BuildControl__control515()
            __ctrl.Add(__item)

            __item = __BuildControl__control516()
            __ctrl.Add(__item)

            __item = __BuildControl__control517()
            __ctrl.Add(__item)

            __item = __BuildControl__control518()
            __ctrl.Add(__item)

            __item = __BuildControl__control519()
            __ctrl.Add(__item)

            __item = __BuildControl__control520()
            __ctrl.Add(__item)

            __item = __BuildControl__control521()
            __ctrl.Add(__item)

            __item = __BuildControl__control522()
            __ctrl.Add(__item)

            __item = __BuildControl__control523()
            __ctrl.Add(__item)

            __item = __BuildControl__control524()
            __ctrl.Add(__item)
        End Sub

        ''' <summary>
        ''' Builds the palette drop-down that sits inside BaseColorPalettePanel above the preview
        ''' picker.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlBaseColorPalette() As Global.Telerik.Web.UI.RadComboBox
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
            __ctrl = New Global.Telerik.Web.UI.RadComboBox()
            Me.BaseColorPalette = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BaseColorPalette"
            __ctrl.Skin = "Metro"
            ' Unit(200.0R, Pixel) gives a 200px width, the same as BasePalettePreview, so the
            ' drop-down and the picker line up at equal width.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' AutoPostBack sends the form back as soon as a palette is picked; because the
            ' drop-down sits inside a RadAjaxPanel, that postback runs as an AJAX request that
            ' refreshes the panel instead of the whole page.
            __ctrl.AutoPostBack = True
            ' Not validating on this postback lets a palette change go through even when other
            ' fields on the form would fail validation.
            __ctrl.CausesValidation = False
            ' Items are added after the drop-down's own properties are set, through the Items
            ' collection it owns.
            __BuildControl__control504(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128770, 2411, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control525() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Text placed between the drop-down and the picker; the two line breaks put the "Base
            ' Color:" heading on its own line below the drop-down.
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                                        <br /><br />" & vbCrLf &
                "                                        <strong>Base Color:</strong>" & vbCrLf &
                "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131181, 166, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the color picker shown under the palette drop-down inside the Base Color panel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlBasePalettePreview() As Global.Telerik.Web.UI.RadColorPicker
            Dim __ctrl As Global.Telerik.Web.UI.RadColorPicker
            __ctrl = New Global.Telerik.Web.UI.RadColorPicker()
            Me.BasePalettePreview = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BasePalettePreview"
            ' EnableCustomColor lets the user choose a color outside the preset palette instead of
            ' being limited to its swatches.
            __ctrl.EnableCustomColor = True
            __ctrl.Skin = "Metro"
            ' ColorPreset.Median sets the swatches the picker starts with; nothing in this builder
            ' ties the preset to the drop-down's selection.
            __ctrl.Preset = Global.Telerik.Web.UI.ColorPreset.Median
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131347, 194, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control526() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131541, 46, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the RadAjaxPanel that wraps the palette drop-down and the preview picker, so the
        ''' drop-down's postback refreshes both within one AJAX round trip.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlBaseColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
            __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
            Me.BaseColorPalettePanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BaseColorPalettePanel"
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl
            ' The leading whitespace literal is built before the parser accessor exists and is
            ' appended first at the AddParsedSubObject steps below.
            __ctrl1 = __BuildControl__control503()
            Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            Dim __ctrl4 As Global.Telerik.Web.UI.RadColorPicker
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl
            ' AddParsedSubObject appends each child to the panel in call order, so the sequence
            ' literal, drop-down, heading literal, picker, literal is also the render order.
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            ' The child builder also assigns Me.BaseColorPalette, so the page field and the
            ' panel's child are one object.
            __ctrl2 = __BuildControlBaseColorPalette()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = __BuildControl__control525()
            __parser.AddParsedSubObject(__ctrl3)
            ' Likewise sets Me.BasePalettePreview before the picker joins the panel.
            __ctrl4 = __BuildControlBasePalettePreview()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = __BuildControl__control526()
            __parser.AddParsedSubObject(__ctrl5)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 128660, 2950, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control527() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Closes the cell holding the palette panel, adds an empty 10px spacer cell, and opens
            ' the next cell where the info icon and the default-color note are placed.
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                                <td style=""vertical-align: top; width: 10px;""></td>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                                     ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131610, 286, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the small info icon placed just before the default-color note text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage11() As Global.System.Web.UI.WebControls.Image
            Dim __ctrl As Global.System.Web.UI.WebControls.Image
            __ctrl = New Global.System.Web.UI.WebControls.Image()
            Me.Image11 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image11"
            __ctrl.ImageUrl = "~/images/red-info-16.png"
            ' AbsBottom aligns the image's bottom with the lowest point of the text line, keeping
            ' the icon level with the note text that follows it.
            __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131896, 100, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control528() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Finishes the default-color note, then closes the nested palette table, the Base
            ' Color fieldset and its cell, adds a 10px spacer cell, and opens the Page Background
            ' Color fieldset with its own palette table and cell.
            __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Default color is #0080af." & vbCrLf &
                "                                                </td>" & vbCrLf &
                "                                            </tr>" & vbCrLf &
                "                                        </table>" & vbCrLf &
                "                                    </fieldset>" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""vertical-align: top; width: 10px""></td>" & vbCrLf &
                "                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                    <fieldset style=""width: 360px; height: 330px;"">" & vbCrLf &
                "                                    <legend class=""title"">Page Background Color</legend>" & vbCrLf &
                "                                        Please select the Page Background Color to use throughout Passwordstate.<br /><br />" & vbCrLf &
                "                                        <table style=""border: 0px;"">" & vbCrLf &
                "                                            <tr>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                                <strong>Color Palette</strong>" & vbCrLf &
                "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 131996, 1060, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control529() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl
            ' Whitespace literal that follows the Page Background Color heading markup.
            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133126, 54, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds an Apex item with the same Text and Value as the Base Color list's first entry;
        ''' it is a new object, not the one from __BuildControl__control505, so adding it to another
        ''' list leaves the Base Color list untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control531() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
            __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Apex"
            __ctrl.Value = "Apex"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 133433, 52, False})
            Return __ctrl
        End Function
    End Class
End Namespace
