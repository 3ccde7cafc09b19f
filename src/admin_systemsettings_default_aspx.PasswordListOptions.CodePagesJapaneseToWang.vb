' Supplies parameterless builder functions on the page class. Each creates one new Telerik
' RadComboBoxItem for a character-encoding choice and returns it. Every builder runs the same
' fixed sequence: construct the item, apply the page's style sheet skin through Me, set a readable
' Text label, set an encoding name as Value, set a ToolTip of "CodePage = " followed by that same
' name, pass the item to __PageInspector_SetTraceData, then return it. The builders keep no fields
' and share no state beyond the page handed to the skin call, so they can run in any order and
' each call yields a separate item.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control916 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control916() As Telerik.Web.UI.RadComboBoxItem

        ' The local holds the item only until it is returned; no field of this class is assigned
        ' anywhere in this builder.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' New runs on every call, so calling the builder twice gives two distinct items rather
        ' than one shared instance.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied before Text, Value and ToolTip are assigned, so those explicit
        ' values override any the style sheet skin supplies for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Japanese (JIS-Allow 1 byte Kana)"
        ' Value is the string the selection carries, separate from the visible Text; here
        ' "csISO2022JP" goes with the JIS label that allows one-byte Kana.
        __ctrl.Value = "csISO2022JP"
        ' ToolTip is the literal "CodePage = " followed by the Value, typed out by hand rather
        ' than built from Value. A change to Value must be copied here too: Value "csISO2022JP"
        ' gives "CodePage = csISO2022JP".
        __ctrl.ToolTip = "CodePage = csISO2022JP"

        ' The array passes the new item, Nothing, two integer literals and False, in that order;
        ' the literals differ from builder to builder and are kept exactly as written.
        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 197229, 120, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control917 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control917() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Japanese (Mac)"
        ' The Mac variant uses the x-mac- prefix, as do the Korean, Romanian, Thai, Turkish and
        ' Ukrainian Mac entries further down.
        __ctrl.Value = "x-mac-japanese"
        __ctrl.ToolTip = "CodePage = x-mac-japanese"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 197383, 108, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control918 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control918() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Japanese (Shift-JIS)"
        ' Value is set verbatim with no case or separator change, so "shift_jis" keeps its
        ' underscore while the Text shows "Shift-JIS".
        __ctrl.Value = "shift_jis"
        __ctrl.ToolTip = "CodePage = shift_jis"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 197525, 104, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control919 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control919() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Korean"
        ' The plain "Korean" label maps to "ks_c_5601-1987", not to "euc-kr"; the EUC, ISO, Johab,
        ' Mac and Wansung variants each have their own builder below.
        __ctrl.Value = "ks_c_5601-1987"
        __ctrl.ToolTip = "CodePage = ks_c_5601-1987"

        ' The trace call runs before Return, so the instance passed for tracing is the same fully
        ' set item the caller receives.
        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 197663, 100, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control920 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control920() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Korean (EUC)"
        ' Lower-case "euc-kr" gives ToolTip "CodePage = euc-kr"; label and Value share no common
        ' spelling, so neither can be derived from the other.
        __ctrl.Value = "euc-kr"
        __ctrl.ToolTip = "CodePage = euc-kr"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 197797, 90, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control921 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control921() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Korean (ISO)"
        ' The ISO Korean entry uses "iso-2022-kr", the same 2022 family name pattern as the
        ' Japanese JIS entry's "csISO2022JP" but with different case and prefix.
        __ctrl.Value = "iso-2022-kr"
        __ctrl.ToolTip = "CodePage = iso-2022-kr"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 197921, 100, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control922 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control922() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Korean (Johab)"
        ' "Johab" keeps its capital J, unlike most Values here, and the ToolTip repeats it with
        ' the same case.
        __ctrl.Value = "Johab"
        __ctrl.ToolTip = "CodePage = Johab"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 198055, 90, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control923 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control923() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Korean (Mac)"
        ' Value "x-mac-korean" produces ToolTip "CodePage = x-mac-korean" by the same hand-copied
        ' prefix rule as every other builder.
        __ctrl.Value = "x-mac-korean"
        __ctrl.ToolTip = "CodePage = x-mac-korean"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 198179, 102, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control924 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control924() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Korean Wansung"
        ' Wansung is the only Korean entry whose Value is an x-cp name rather than a descriptive
        ' one.
        __ctrl.Value = "x-cp20949"
        __ctrl.ToolTip = "CodePage = x-cp20949"

        ' Only the two integer literals in this array set the call apart from its neighbours; the
        ' item, Nothing and False positions match every builder.
        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 198315, 98, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control925 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control925() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Latin 3 (ISO)"
        ' "Latin 3 (ISO)" maps to "iso-8859-3". The label number happens to match the part number
        ' here, but the Latin 9 builder below shows that this does not hold in general.
        __ctrl.Value = "iso-8859-3"
        __ctrl.ToolTip = "CodePage = iso-8859-3"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 198447, 99, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control926 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control926() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Latin 9 (ISO)"
        ' Latin 9 maps to "iso-8859-15", not "iso-8859-9"; that second name is the Value of the
        ' Turkish (ISO) builder further down.
        __ctrl.Value = "iso-8859-15"
        __ctrl.ToolTip = "CodePage = iso-8859-15"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 198580, 101, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control927 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control927() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Nordic (DOS)"
        ' "IBM865" is upper case, while the Turkish DOS entry uses lower-case "ibm857"; each is
        ' kept as written.
        __ctrl.Value = "IBM865"
        __ctrl.ToolTip = "CodePage = IBM865"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 198715, 90, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control928 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control928() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Norwegian (IA5)"
        ' Value "x-IA5-Norwegian" mixes case; its Swedish counterpart below follows the same
        ' x-IA5- pattern.
        __ctrl.Value = "x-IA5-Norwegian"
        __ctrl.ToolTip = "CodePage = x-IA5-Norwegian"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 198839, 111, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control929 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control929() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "OEM Cyrillic"
        ' "OEM Cyrillic" shares the IBM prefix with the DOS entries; the label gives no hint of
        ' it, so the Value must be read directly.
        __ctrl.Value = "IBM855"
        __ctrl.ToolTip = "CodePage = IBM855"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 198984, 90, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control930 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control930() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "OEM Multilingual Latin I"
        ' "IBM00858" carries leading zeros, unlike the three-digit IBM names elsewhere in this
        ' file, and the ToolTip copies them unchanged.
        __ctrl.Value = "IBM00858"
        __ctrl.ToolTip = "CodePage = IBM00858"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 199108, 106, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control931 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control931() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "OEM United States"
        ' Value "IBM437" gives ToolTip "CodePage = IBM437".
        __ctrl.Value = "IBM437"
        __ctrl.ToolTip = "CodePage = IBM437"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 199248, 95, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control932 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control932() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Portuguese (DOS)"
        ' The Portuguese DOS entry follows the upper-case "IBM" form, as the Nordic one does.
        __ctrl.Value = "IBM860"
        __ctrl.ToolTip = "CodePage = IBM860"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 199377, 94, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control933 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control933() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Romanian (Mac)"
        ' The Romanian Mac entry uses the x-mac- prefix shared by the other Mac labels.
        __ctrl.Value = "x-mac-romanian"
        __ctrl.ToolTip = "CodePage = x-mac-romanian"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 199505, 108, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control934 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control934() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Swedish (IA5)"
        ' "x-IA5-Swedish" keeps the same mixed case as "x-IA5-Norwegian" above.
        __ctrl.Value = "x-IA5-Swedish"
        __ctrl.ToolTip = "CodePage = x-IA5-Swedish"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 199647, 105, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control935 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control935() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "T.61"
        ' The short label "T.61" pairs with an x-cp name; Text and Value share nothing, so both
        ' must be edited together if either changes.
        __ctrl.Value = "x-cp20261"
        __ctrl.ToolTip = "CodePage = x-cp20261"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 199786, 88, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control936 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control936() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "TCA Taiwan"
        ' "TCA Taiwan" uses an x-cp name, like the TeleText and Wang Taiwan entries that follow.
        __ctrl.Value = "x-cp20001"
        __ctrl.ToolTip = "CodePage = x-cp20001"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 199908, 94, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control937 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control937() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "TeleText Taiwan"
        ' The Value differs from the TCA entry only in its trailing digit, so a typo there would
        ' silently select a different choice.
        __ctrl.Value = "x-cp20004"
        __ctrl.ToolTip = "CodePage = x-cp20004"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 200036, 99, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control938 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control938() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Thai (Mac)"
        ' The Thai Mac entry uses "x-mac-thai"; the Windows Thai entry follows as a separate
        ' builder.
        __ctrl.Value = "x-mac-thai"
        __ctrl.ToolTip = "CodePage = x-mac-thai"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 200169, 96, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control939 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control939() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Thai (Windows)"
        ' "windows-874" gives ToolTip "CodePage = windows-874".
        __ctrl.Value = "windows-874"
        __ctrl.ToolTip = "CodePage = windows-874"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 200299, 102, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control940 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control940() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Turkish (DOS)"
        ' "ibm857" is the only IBM name written in lower case here; the ToolTip repeats that case
        ' exactly.
        __ctrl.Value = "ibm857"
        __ctrl.ToolTip = "CodePage = ibm857"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 200435, 91, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control941 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control941() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Turkish (ISO)"
        ' "iso-8859-9" belongs to the Turkish label, which is why Latin 9 above uses "iso-8859-15"
        ' instead.
        __ctrl.Value = "iso-8859-9"
        __ctrl.ToolTip = "CodePage = iso-8859-9"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 200560, 99, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control942 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control942() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Turkish (Mac)"
        ' The Turkish Mac entry again uses the x-mac- prefix.
        __ctrl.Value = "x-mac-turkish"
        __ctrl.ToolTip = "CodePage = x-mac-turkish"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 200693, 105, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control943 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control943() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Turkish (Windows)"
        ' "windows-1254" follows the windows- form also used by the Thai and Vietnamese Windows
        ' entries.
        __ctrl.Value = "windows-1254"
        __ctrl.ToolTip = "CodePage = windows-1254"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 200832, 107, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control944 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control944() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ukrainian (Mac)"
        ' "x-mac-ukrainian" is the last Mac entry in this run.
        __ctrl.Value = "x-mac-ukrainian"
        __ctrl.ToolTip = "CodePage = x-mac-ukrainian"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 200973, 111, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control945 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control945() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode"
        ' The bare "Unicode" label maps to "utf-16"; the big-endian form has its own builder next.
        __ctrl.Value = "utf-16"
        __ctrl.ToolTip = "CodePage = utf-16"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 201118, 85, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control946 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control946() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (Big endian)"
        ' The big-endian counterpart of utf-16 uses the Value "unicodeFFFE", kept in mixed case
        ' exactly as written.
        __ctrl.Value = "unicodeFFFE"
        __ctrl.ToolTip = "CodePage = unicodeFFFE"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 201237, 108, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control947 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control947() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (UTF-32 Big endian)"
        ' Big-endian UTF-32 adds a "BE" suffix to "utf-32", while the next builder holds plain
        ' "utf-32".
        __ctrl.Value = "utf-32BE"
        __ctrl.ToolTip = "CodePage = utf-32BE"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 201379, 109, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control948 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control948() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (UTF-32)"
        ' Plain "utf-32" gives ToolTip "CodePage = utf-32", so the two UTF-32 items differ in
        ' Value only by the "BE" suffix.
        __ctrl.Value = "utf-32"
        __ctrl.ToolTip = "CodePage = utf-32"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 201522, 94, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control949 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control949() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (UTF-7)"
        ' "utf-7" follows the same lower-case utf- naming as the UTF-8 and UTF-16 entries.
        __ctrl.Value = "utf-7"
        __ctrl.ToolTip = "CodePage = utf-7"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 201650, 91, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control950 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control950() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Unicode (UTF-8)"
        ' Value "utf-8" gives ToolTip "CodePage = utf-8".
        __ctrl.Value = "utf-8"
        __ctrl.ToolTip = "CodePage = utf-8"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 201775, 91, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control951 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control951() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "US-ASCII"
        ' Text is upper case "US-ASCII" while Value is lower case "us-ascii"; only Value is copied
        ' into the ToolTip.
        __ctrl.Value = "us-ascii"
        __ctrl.ToolTip = "CodePage = us-ascii"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 201900, 90, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control952 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control952() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Vietnamese (Windows)"
        ' "windows-1258" pairs with the Vietnamese Windows label.
        __ctrl.Value = "windows-1258"
        __ctrl.ToolTip = "CodePage = windows-1258"

        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 202024, 110, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control953 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control953() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Wang Taiwan"
        ' "x-cp20005" differs from the TCA and TeleText Taiwan Values only in its last digit.
        __ctrl.Value = "x-cp20005"
        __ctrl.ToolTip = "CodePage = x-cp20005"

        ' Read in control-number order, the Text labels in this file run alphabetically, ignoring
        ' case, from Japanese through this Wang Taiwan entry.
        __PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 202168, 95, False})
        ' The caller receives the fully set item; this builder keeps no reference of its own.
        Return __ctrl

    End Function

End Class
End Namespace
