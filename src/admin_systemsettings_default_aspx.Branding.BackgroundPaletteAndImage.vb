' Builds part of the system settings page's branding section as a chain of builder functions. Each
' builder creates one control, applies the page's stylesheet skin, sets properties and returns the
' control to a caller that adds it to a parent. A palette combo box holding twenty named color
' presets and a color picker preview sit inside an AJAX panel, separated by literal HTML, so
' changing the palette posts back without reloading the whole page. Further builders supply the
' surrounding layout markup, an info icon with a readability note, custom CSS instructions and the
' login screen background block, which holds a client-side clear button, a single-file image
' upload and an image element. Controls stored in the protected WithEvents fields can be reached
' and handled from the page's own code once built.
Option Strict On
Option Explicit On

Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control532 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control532() As Global.Telerik.Web.UI.RadComboBoxItem

        ' Every item builder follows the same steps. It creates the item, applies the page's
        ' stylesheet skin before setting properties so that the explicit Text and Value override
        ' any skin values, registers trace data and returns the item for
        ' __BuildControl__control530 to add to the combo box.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value hold the same string, so code that reads either the displayed text or the
        ' selected value gets "Aspect". The same name appears as ColorPreset.Aspect, the preset
        ' the preview color picker is given.
        __ctrl.Text = "Aspect"
        __ctrl.Value = "Aspect"
        ' The trace call passes the item with fixed numeric arguments and False as the last one.
        ' Every server control in this file passes False there, and every literal passes True.
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 133543, 56, False)


        ' The item is returned without a parent and only joins the list when
        ' __BuildControl__control530 adds it.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control533 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control533() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' As with the other items, text and value match, so only the order of the Add calls
        ' decides where the option appears; this one comes right after Aspect.
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 133657, 54, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control534 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control534() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 133769, 62, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control535 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control535() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 133889, 56, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control536 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control536() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134003, 52, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control537 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control537() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134113, 58, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control538 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control538() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134229, 56, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control539 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control539() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "Metro" is also the Skin given to the combo box, color picker, button and upload control
        ' in this file, but here it is only a palette value the user can pick.
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134343, 54, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control540 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control540() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134455, 56, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control541 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control541() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134569, 56, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control542 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control542() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134683, 58, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control543 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control543() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134799, 54, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control544 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control544() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 134911, 56, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control545 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control545() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 135025, 54, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control546 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control546() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 135137, 60, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control547 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control547() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 135255, 58, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control548 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control548() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 135371, 52, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control549 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control549() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 135481, 54, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control550 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control550() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Verve is the last item added by __BuildControl__control530, so it ends up at the bottom
        ' of the drop-down list.
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 135593, 54, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control530 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control530(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)


        ' Fills the passed collection in a fixed order: first the item from
        ' __BuildControl__control531, then the nineteen items from __BuildControl__control532
        ' through __BuildControl__control550, which run alphabetically from Aspect to Verve. Add
        ' appends, so reordering these calls reorders the list the user sees. The collection is
        ' the Items of BackgroundColorPalette, passed in by its builder, which gives twenty items
        ' in all.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control531()
        __ctrl.Add(ctrl)

        ' The remaining items are built and added inline without a local variable, which has the
        ' same effect as the two-step form used for the first item.
        __ctrl.Add(Me.__BuildControl__control532())

        __ctrl.Add(Me.__BuildControl__control533())

        __ctrl.Add(Me.__BuildControl__control534())

        __ctrl.Add(Me.__BuildControl__control535())

        __ctrl.Add(Me.__BuildControl__control536())

        __ctrl.Add(Me.__BuildControl__control537())

        __ctrl.Add(Me.__BuildControl__control538())

        __ctrl.Add(Me.__BuildControl__control539())

        __ctrl.Add(Me.__BuildControl__control540())

        __ctrl.Add(Me.__BuildControl__control541())

        __ctrl.Add(Me.__BuildControl__control542())

        __ctrl.Add(Me.__BuildControl__control543())

        __ctrl.Add(Me.__BuildControl__control544())

        __ctrl.Add(Me.__BuildControl__control545())

        __ctrl.Add(Me.__BuildControl__control546())

        __ctrl.Add(Me.__BuildControl__control547())

        __ctrl.Add(Me.__BuildControl__control548())

        __ctrl.Add(Me.__BuildControl__control549())

        __ctrl.Add(Me.__BuildControl__control550())

    End Sub

    '''<summary>
    '''BackgroundColorPalette control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents BackgroundColorPalette As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''__BuildControlBackgroundColorPalette control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColorPalette() As Global.Telerik.Web.UI.RadComboBox


        ' Builds the palette drop-down. The field is assigned right after creation, so the page's
        ' code and event wiring refer to this same instance during the rest of setup.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.BackgroundColorPalette = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColorPalette"
        ' Skin picks the Telerik visual theme for the combo box; Metro is shared with the color
        ' picker, button and upload control so they look alike.
        __ctrl.Skin = "Metro"
        ' 200.0R is a Double literal, giving a width of 200 pixels, the same width set on the
        ' preview color picker.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack makes a selection change post back at once. Setting CausesValidation to
        ' False keeps validators elsewhere on the page from blocking that postback. Because the
        ' combo box sits inside BackgroundColorPalettePanel, the postback is sent as an AJAX
        ' request.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        ' Items are added after the other properties through the combo box's own Items collection,
        ' so the list already holds all twenty presets when the control is traced and returned.
        Me.__BuildControl__control530(__ctrl.Items)
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 133180, 2601, False)


        ' The filled combo box is returned to __BuildControlBackgroundColorPalettePanel, which
        ' adds it as the panel's second child.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control551 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control551() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This markup separates the combo box from the color picker with two line breaks and a
        ' bold "Page Background Color:" label. Its whitespace is sent to the browser as written.
        __ctrl = New Global.System.Web.UI.LiteralControl( _
        "" & vbCrLf & _
        "                                                <br /><br />" & vbCrLf & _
        "                                                <strong>Page Background Color:</strong>" & vbCrLf & _
        "                                                ")


        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 135781, 201, True)


        Return __ctrl
    End Function

    '''<summary>
    '''BackgroundPalettePreview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents BackgroundPalettePreview As Global.Telerik.Web.UI.RadColorPicker

    '''<summary>
    '''__BuildControlBackgroundPalettePreview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundPalettePreview() As Global.Telerik.Web.UI.RadColorPicker


        Dim __ctrl As Global.Telerik.Web.UI.RadColorPicker
        __ctrl = New Global.Telerik.Web.UI.RadColorPicker
        ' Like the combo box, the color picker is stored in its field before it is configured, so
        ' page code can set or read its color.
        Me.BackgroundPalettePreview = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundPalettePreview"
        ' EnableCustomColor lets the user choose a color outside the preset palette instead of
        ' only one of its swatches.
        __ctrl.EnableCustomColor = True
        __ctrl.Skin = "Metro"
        ' Preset takes a ColorPreset enum value. The palette list's item values use the same
        ' names, and Aspect is the first of them in alphabetical order.
        __ctrl.Preset = Global.Telerik.Web.UI.ColorPreset.Aspect
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 135982, 208, False)


        ' Returned to __BuildControlBackgroundColorPalettePanel, which places it directly after
        ' the label literal.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control552 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control552() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal holds only a line break and indentation; it closes the panel's content
        ' after the color picker.
        __ctrl = New Global.System.Web.UI.LiteralControl( _
        "" & vbCrLf & _
        "                                                    ")


        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 136190, 54, True)


        Return __ctrl
    End Function

    '''<summary>
    '''BackgroundColorPalettePanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents BackgroundColorPalettePanel As Global.Telerik.Web.UI.RadAjaxPanel

    '''<summary>
    '''__BuildControlBackgroundColorPalettePanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel


        ' Builds the AJAX panel that holds the palette controls. Because they are its children,
        ' postbacks from the combo box refresh the panel's content rather than the whole page.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.BackgroundColorPalettePanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColorPalettePanel"

        ' Children are added through IParserAccessor.AddParsedSubObject in markup order: leading
        ' literal, combo box, label literal, color picker, trailing literal. They render in the
        ' order they are added, so moving a call moves that part on the page.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control529()

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        ' Calling the combo box builder here also fills its twenty items and sets the
        ' BackgroundColorPalette field, so both happen while the panel is being built.
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlBackgroundColorPalette()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control551()
        __parser.AddParsedSubObject(__ctrl3)

        ' The color picker follows the "Page Background Color:" label literal, so the label
        ' appears directly above it.
        Dim __ctrl4 As Global.Telerik.Web.UI.RadColorPicker = Me.__BuildControlBackgroundPalettePreview()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control552()
        __parser.AddParsedSubObject(__ctrl5)
        ' The panel is traced only after all five children have been added.
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 133056, 3211, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control553 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control553() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the table cell holding the panel, inserts a spacer cell 10 pixels wide and opens
        ' a top-aligned cell for the info icon and the readability note that follows.
        __ctrl = New Global.System.Web.UI.LiteralControl( _
        "" & vbCrLf & vbCrLf & _
        "                                                </td>" & vbCrLf & _
        "                                                <td style=""vertical-align: top; width: 10px;""></td>" & vbCrLf & _
        "                                                <td style=""vertical-align: top;"">" & vbCrLf & _
        "                                                     ")


        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 136267, 296, True)


        Return __ctrl
    End Function

    '''<summary>
    '''Image10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image10 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''__BuildControlImage10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image


        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        ' The info icon is stored in the Image10 field so page code can reach it.
        Me.Image10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image10"
        ' The tilde makes the path relative to the application root, so the icon resolves the same
        ' way whatever folder the page is in.
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom aligns the icon's lower edge with the lower edge of the largest element on its
        ' line, so the small icon sits level with the note text.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 136563, 100, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control554 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control554() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Begins with a non-breaking space to keep the note apart from the icon. It then closes
        ' the palette table and fieldset and adds a fieldset explaining that a custom.css file can
        ' be placed in the /App_Themes folder, possibly with !important rules. Finally it closes
        ' the outer table and opens the fieldset for the login screen background image (gif, png
        ' or jpg).
        __ctrl = New Global.System.Web.UI.LiteralControl( _
        "&nbsp;Note: It is recommended you use white or light background colors for better readability." & vbCrLf & _
        "                                                </td>" & vbCrLf & _
        "                                            </tr>" & vbCrLf & _
        "                                        </table>" & vbCrLf & _
        "                                    </fieldset>" & vbCrLf & _
        "                                </td>" & vbCrLf & _
        "                                <td style=""vertical-align: top; width: 10px""></td>" & vbCrLf & _
        "                                <td style=""vertical-align: top;"">" & vbCrLf & _
        "                                    <fieldset style=""width: 340px; height: 330px;"">" & vbCrLf & _
        "                                    <legend class=""title"">Custom CSS</legend>" & vbCrLf & _
        "                                        If you would like to customize certain CSS for Passwordstate as well, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/App_Themes folder</strong>.<br /><br />" & vbCrLf & _
        "                                        You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in Passwordstate." & vbCrLf & _
        "                                       " & vbCrLf & _
        "                                    </fieldset>" & vbCrLf & _
        "                                </td>" & vbCrLf & _
        "                            </tr>" & vbCrLf & _
        "                        </table>" & vbCrLf & _
        "                        " & vbCrLf & _
        "                         <br />" & vbCrLf & _
        "" & vbCrLf & _
        "                        <fieldset style=""height: 100%;"">" & vbCrLf & _
        "                        <legend class=""title"">Login Screen Background Image</legend>" & vbCrLf & _
        "                                  Please select the background image you would like to show on the login screens in Passwordstate (gif, png, or jpg).                    " & vbCrLf & _
        "                            <br /><br />" & vbCrLf & _
        "                            ")


        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 136663, 1720, True)


        Return __ctrl
    End Function

    '''<summary>
    '''ClearBackgroundButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ClearBackgroundButton As Global.Telerik.Web.UI.RadButton

    '''<summary>
    '''__BuildControlClearBackgroundButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlClearBackgroundButton() As Global.Telerik.Web.UI.RadButton

        ' Builds the button that clears the login screen background. It sits at the start of the
        ' background fieldset, ahead of the upload control.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton
        __ctrl = New Global.Telerik.Web.UI.RadButton
        Me.ClearBackgroundButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearBackgroundButton"
        __ctrl.Skin = "Metro"
        __ctrl.Text = "Clear Background"
        ' The click is handled in the browser by the clearBackgrounButtonPressed script function.
        ' With AutoPostBack set to False the button never posts back, so clearing happens only
        ' through that function.
        __ctrl.OnClientClicked = "clearBackgrounButtonPressed"
        ' CausesValidation set to False keeps page validation from running when the button is
        ' clicked.
        __ctrl.CausesValidation = False
        __ctrl.AutoPostBack = False
        ' The style is written as a raw attribute through IAttributeAccessor. Float left with a 5
        ' pixel right margin places the button beside the upload control, which also floats left.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 138383, 250, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control555 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control555() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Two line breaks and indentation placed between the clear button and the upload control.
        __ctrl = New Global.System.Web.UI.LiteralControl( _
        "" & vbCrLf & vbCrLf & _
        "                             ")


        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 138633, 33, True)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control556 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control556(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)


        ' Sets the caption of the upload control's select button through its Localization strings.
        ' __BuildControlAsyncUpload4 calls this with that control's Localization object.
        __ctrl.Select = "Upload Background"

    End Sub

    '''<summary>
    '''AsyncUpload4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AsyncUpload4 As Global.Telerik.Web.UI.RadAsyncUpload

    '''<summary>
    '''__BuildControlAsyncUpload4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAsyncUpload4() As Global.Telerik.Web.UI.RadAsyncUpload


        Dim __ctrl As Global.Telerik.Web.UI.RadAsyncUpload
        __ctrl = New Global.Telerik.Web.UI.RadAsyncUpload
        ' Stored in the AsyncUpload4 field so page code can reach the upload control and the files
        ' it receives.
        Me.AsyncUpload4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AsyncUpload4"
        __ctrl.Skin = "Metro"
        ' These four properties name browser-side script functions that the control calls when an
        ' upload fails, when a file is chosen, when a file finishes uploading and when an uploaded
        ' file is removed. The names are plain strings resolved in the browser, so they must match
        ' functions present on the page.
        __ctrl.OnClientFileUploadFailed = "onUploadFailed"
        __ctrl.OnClientFileSelected = "onFileSelected"
        __ctrl.OnClientFileUploaded = "onFileUploaded4"
        __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved4"
        ' Only one file input is offered, so at most one background image can be selected at a
        ' time.
        __ctrl.MaxFileInputsCount = 1
        ' The control accepts only files ending in these four extensions. Both .jpg and .jpeg are
        ' listed so either spelling of a JPEG name is allowed, and other types such as .bmp are
        ' refused.
        __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ' "00:05:00" parses to a TimeSpan of five minutes, which is how long a temporary uploaded
        ' file is kept before the control deletes it.
        __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ' App-relative folder where the control stores uploaded files; the tilde resolves against
        ' the application root, as with the icon path above.
        __ctrl.TargetFolder = "~/images/logos/"
        ' Floating left keeps the upload control on the same line as the clear button that
        ' precedes it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        ' Localization is configured last, after the other properties, through this control's own
        ' Localization object.
        Me.__BuildControl__control556(__ctrl.Localization)
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 138666, 525, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control557 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control557() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Two line breaks and indentation placed between the upload row and the background image
        ' element.
        __ctrl = New Global.System.Web.UI.LiteralControl( _
        "" & vbCrLf & _
        "                            <br /><br />" & vbCrLf & _
        "                            ")


        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 139191, 72, True)


        Return __ctrl
    End Function

    '''<summary>
    '''LoginScreenBackground control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LoginScreenBackground As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''__BuildControlLoginScreenBackground control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLoginScreenBackground() As Global.System.Web.UI.HtmlControls.HtmlImage


        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage
        ' The image element is a plain HTML server control stored in its field for page code;
        ' unlike the other controls in this file, no stylesheet skin is applied to it.
        Me.LoginScreenBackground = __ctrl
        __ctrl.ID = "LoginScreenBackground"
        __ctrl.Src = ""
        ' A width and height of 100% stretch the image to fill its containing fieldset, whose own
        ' style sets its height to 100%.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 139263, 90, False)


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control558 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control558() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Closes the login screen background fieldset and the div around it, ending the markup
        ' this section emits.
        __ctrl = New Global.System.Web.UI.LiteralControl( _
        "" & vbCrLf & _
        "                        </fieldset>" & vbCrLf & _
        "                    </div>" & vbCrLf & _
        "                ")


        Me.__PageInspector_SetTraceData( _
        __ctrl, Nothing, 139353, 83, True)


        Return __ctrl
    End Function

End Class
End Namespace
