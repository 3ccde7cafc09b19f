' Builds 38 separate items for a Telerik combo box, each pairing a code-page label with the string
' that selecting it yields. Each builder creates a fresh RadComboBoxItem and applies the page's
' skin to it. It then sets Text, Value and a ToolTip made from that Value, passes the item to the
' page's trace-data call, and returns it. No builder calls another or reads shared fields, so the
' builders can run in any order. The numbered builders run from 840 to 877, and in that order
' their Text values ascend by character code.
Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Each of the 38 builders carries this attribute, so a debugger with Just My Code enabled
        ''' steps over them instead of stopping inside.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control840() As Telerik.Web.UI.RadComboBoxItem
            ' Each call makes a new instance, so calling a builder twice gives two distinct items
            ' rather than one item shared between lists.
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            ' The skin is applied before Text, Value and ToolTip are assigned, so those
            ' assignments win over any skin values for the same properties. If this line ran after
            ' them, a skin that sets those properties would replace them.
            item.ApplyStyleSheetSkin(Me)
            ' Text values ascend by character code across builders 840 to 877, and this one sorts
            ' first. For example, "Chinese Traditional (Eten)" precedes "Chinese Traditional
            ' (Mac)" because 'E' (0x45) is less than 'M' (0x4D).
            item.Text = "Chinese Traditional (Eten)"
            ' Value is the string a selection yields, separate from the label shown. Values in this
            ' list are not all unique ("iso-2022-jp" appears twice). Each Value's spelling and
            ' mixed case are kept exactly as written, for example "x-Chinese-Eten" beside
            ' "x-mac-chinesetrad".
            item.Value = "x-Chinese-Eten"
            ' In every builder the ToolTip is "CodePage = " followed by the Value, character for
            ' character. Both are separate literals and neither is computed from the other, so an
            ' edited Value needs the same edit here.
            item.ToolTip = "CodePage = x-Chinese-Eten"
            ' The array always holds the item, Nothing, two integer literals and False. Across all
            ' builders, this third element plus the fourth plus 34 equals the next builder's third
            ' element: 186843 + 120 + 34 = 186997.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 186843, 120, False})
            ' The item is returned without being added to any collection, so whoever calls the
            ' builder decides which list receives it.
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control841() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Chinese Traditional (Mac)"
            ' Every letter of this Value is lower case, while the Value just before it capitalises
            ' the "C" and the "E". Each Value is kept exactly as written.
            item.Value = "x-mac-chinesetrad"
            item.ToolTip = "CodePage = x-mac-chinesetrad"
            ' In every builder, the fourth element equals 66 plus the length of Text plus twice
            ' the length of Value. Here that is 66 + 25 + 2 × 17 = 125.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 186997, 125, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control842() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Croatian (Mac)"
            ' Five Values begin with "x-mac-": chinesetrad, croatian, cyrillic, greek and hebrew.
            ' Each sits beside its "(Mac)" label.
            item.Value = "x-mac-croatian"
            item.ToolTip = "CodePage = x-mac-croatian"
            ' Worked check of the length relation: "Croatian (Mac)" has 14 characters and
            ' "x-mac-croatian" has 14, so 66 + 14 + 28 = 108.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 187156, 108, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control843() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (DOS)"
            ' Three Values use a lower-case "cp" prefix: cp866 here, and cp1025 and cp875 further
            ' down under "IBM EBCDIC" labels.
            item.Value = "cp866"
            item.ToolTip = "CodePage = cp866"
            ' The short Value keeps this number small: 66 + 14 + 2 × 5 = 90.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 187298, 90, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control844() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (ISO)"
            ' Cyrillic (ISO) keeps the "iso-8859-5" form, like the Estonian and Greek ISO entries.
            ' Every ISO Value here begins with a lower-case "iso".
            item.Value = "iso-8859-5"
            item.ToolTip = "CodePage = iso-8859-5"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 187422, 100, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control845() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (KOI8-R)"
            ' This Value and the next one differ only in their last letter. Their labels differ
            ' the same way, and "KOI8-R" comes first because 'R' (0x52) is less than 'U' (0x55).
            item.Value = "koi8-r"
            item.ToolTip = "CodePage = koi8-r"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 187556, 95, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control846() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (KOI8-U)"
            item.Value = "koi8-u"
            item.ToolTip = "CodePage = koi8-u"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 187685, 95, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control847() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (Mac)"
            ' "Cyrillic (Mac)" comes after "Cyrillic (KOI8-U)" because 'M' (0x4D) is greater than
            ' 'K' (0x4B).
            item.Value = "x-mac-cyrillic"
            item.ToolTip = "CodePage = x-mac-cyrillic"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 187814, 108, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control848() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Cyrillic (Windows)"
            ' Three Values take the "windows-" form: 1251, 1253 and 1255. Each pairs with a
            ' "(Windows)" label.
            item.Value = "windows-1251"
            item.ToolTip = "CodePage = windows-1251"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 187956, 108, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control849() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Estonian (ISO)"
            ' This is the only ISO Value with a two-digit final part. Items are ordered by Text,
            ' not by Value, so it sits with "Estonian".
            item.Value = "iso-8859-13"
            item.ToolTip = "CodePage = iso-8859-13"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188098, 102, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control850() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Europa"
            ' This is the only label without a parenthesised part. It follows "Estonian (ISO)"
            ' because, at the second character, 's' (0x73) is less than 'u' (0x75).
            item.Value = "x-Europa"
            item.ToolTip = "CodePage = x-Europa"
            ' 66 + 6 + 2 × 8 = 88, the smallest fourth element in this list.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188234, 88, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control851() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "French Canadian (DOS)"
            ' This Value spells "IBM" in capitals, while ibm737 and ibm869 below use lower case.
            ' Both spellings are kept as written.
            item.Value = "IBM863"
            item.ToolTip = "CodePage = IBM863"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188356, 99, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control852() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "German (IA5)"
            ' The mixed case of this Value is kept exactly, like the other "x-" Values.
            item.Value = "x-IA5-German"
            item.ToolTip = "CodePage = x-IA5-German"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188489, 102, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control853() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Greek (DOS)"
            ' This is one of two Values starting with lower-case "ibm"; the other belongs to
            ' "Greek, Modern (DOS)".
            item.Value = "ibm737"
            item.ToolTip = "CodePage = ibm737"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188625, 89, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control854() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Greek (ISO)"
            ' Worked check: "Greek (ISO)" has 11 characters and "iso-8859-7" has 10, so the fourth
            ' element is 66 + 11 + 20 = 97.
            item.Value = "iso-8859-7"
            item.ToolTip = "CodePage = iso-8859-7"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188748, 97, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control855() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Greek (Mac)"
            item.Value = "x-mac-greek"
            item.ToolTip = "CodePage = x-mac-greek"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 188879, 99, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control856() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Greek (Windows)"
            item.Value = "windows-1253"
            item.ToolTip = "CodePage = windows-1253"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 189012, 105, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control857() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            ' "Greek, Modern (DOS)" sorts after "Greek (Windows)". At the sixth character ','
            ' (0x2C) follows the space (0x20), so every "Greek (" entry comes first.
            item.Text = "Greek, Modern (DOS)"
            ' Worked check with the numbers just before: 189012 + 105 + 34 = 189151, the third
            ' element this builder passes.
            item.Value = "ibm869"
            item.ToolTip = "CodePage = ibm869"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 189151, 97, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control858() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Hebrew (DOS)"
            ' This is the only Value starting with "DOS-", even though three other labels also end
            ' in "(DOS)".
            item.Value = "DOS-862"
            item.ToolTip = "CodePage = DOS-862"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 189282, 92, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control859() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Hebrew (ISO-Logical)"
            ' This Value differs from the next builder's Value only by the trailing "-I". Any
            ' comparison by prefix "iso-8859-8" therefore matches both items.
            item.Value = "iso-8859-8-I"
            item.ToolTip = "CodePage = iso-8859-8-I"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 189408, 110, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control860() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Hebrew (ISO-Visual)"
            ' "Hebrew (ISO-Visual)" follows "Hebrew (ISO-Logical)" because 'V' (0x56) is greater
            ' than 'L' (0x4C).
            item.Value = "iso-8859-8"
            item.ToolTip = "CodePage = iso-8859-8"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 189552, 105, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control861() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Hebrew (Mac)"
            item.Value = "x-mac-hebrew"
            item.ToolTip = "CodePage = x-mac-hebrew"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 189691, 102, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control862() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Hebrew (Windows)"
            ' This is the last "Hebrew" label. The next item starts with 'I' (0x49), which follows
            ' 'H' (0x48).
            item.Value = "windows-1255"
            item.ToolTip = "CodePage = windows-1255"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 189827, 106, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control863() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Arabic)"
            ' Builders 863 to 877, fifteen in all, share the Text prefix "IBM EBCDIC (". From here
            ' on, the order is decided by the word inside the parentheses.
            item.Value = "IBM420"
            item.ToolTip = "CodePage = IBM420"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 189967, 97, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control864() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Cyrillic Russian)"
            ' "Cyrillic Russian" precedes "Cyrillic Serbian-Bulgarian" because 'R' (0x52) is less
            ' than 'S' (0x53).
            item.Value = "IBM880"
            item.ToolTip = "CodePage = IBM880"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 190098, 107, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control865() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"
            ' This Value uses the "cp" form rather than "IBM" although its label is an "IBM
            ' EBCDIC" one. The label's length drives this builder's fourth element to 117, the
            ' largest here: 66 + 39 + 12.
            item.Value = "cp1025"
            item.ToolTip = "CodePage = cp1025"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 190239, 117, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control866() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Denmark-Norway)"
            ' Four labels appear once plain and once with "-Euro": Denmark-Norway, Finland-Sweden,
            ' France and Germany. The plain one always comes first because ')' (0x29) is less than
            ' '-' (0x2D).
            item.Value = "IBM277"
            item.ToolTip = "CodePage = IBM277"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 190390, 105, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control867() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Denmark-Norway-Euro)"
            ' In each "-Euro" pair, the plain Value is six characters, IBM followed by three
            ' digits. The "-Euro" Value is eight characters, IBM followed by five digits.
            item.Value = "IBM01142"
            item.ToolTip = "CodePage = IBM01142"
            ' Worked check: 66 + 32 + 2 × 8 = 114. The same 114 appears for Finland-Sweden-Euro,
            ' whose Text and Value have the same lengths.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 190529, 114, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control868() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Finland-Sweden)"
            ' "Finland-Sweden" comes after "Denmark-Norway-Euro" at the first differing character,
            ' since 'F' (0x46) is greater than 'D' (0x44).
            item.Value = "IBM278"
            item.ToolTip = "CodePage = IBM278"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 190677, 105, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control869() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Finland-Sweden-Euro)"
            item.Value = "IBM01143"
            item.ToolTip = "CodePage = IBM01143"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 190816, 114, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control870() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (France)"
            ' "France" follows "Finland-Sweden-Euro" because, at the second character, 'r' (0x72)
            ' is greater than 'i' (0x69).
            item.Value = "IBM297"
            item.ToolTip = "CodePage = IBM297"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 190964, 97, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control871() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (France-Euro)"
            item.Value = "IBM01147"
            item.ToolTip = "CodePage = IBM01147"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 191095, 106, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control872() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Germany)"
            ' "Germany" precedes "Greek Modern" because, at the second character, 'e' (0x65) is
            ' less than 'r' (0x72).
            item.Value = "IBM273"
            item.ToolTip = "CodePage = IBM273"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 191235, 98, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control873() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Germany-Euro)"
            item.Value = "IBM01141"
            item.ToolTip = "CodePage = IBM01141"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 191367, 107, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control874() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Greek Modern)"
            ' Here "Greek Modern" comes before plain "Greek" because a space (0x20) is less than
            ' ')' (0x29). This is the reverse of the earlier "Greek," entry, where the comma
            ' sorted after the space.
            item.Value = "cp875"
            item.ToolTip = "CodePage = cp875"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 191508, 101, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control875() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Greek)"
            ' Worked check: 66 + 18 + 12 = 96 for "IBM EBCDIC (Greek)" and "IBM423".
            item.Value = "IBM423"
            item.ToolTip = "CodePage = IBM423"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 191643, 96, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control876() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Hebrew)"
            ' "Hebrew" follows "Greek" inside the parentheses because 'H' (0x48) is greater than
            ' 'G' (0x47).
            item.Value = "IBM424"
            item.ToolTip = "CodePage = IBM424"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 191773, 97, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control877() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "IBM EBCDIC (Icelandic)"
            ' This is the last and highest-numbered builder. Its label sorts last because 'I'
            ' (0x49) follows 'H' (0x48).
            item.Value = "IBM871"
            item.ToolTip = "CodePage = IBM871"
            ' Worked check of the shared relations: 191773 + 97 + 34 = 191904, and 66 + 22 + 2 × 6
            ' = 100.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 191904, 100, False})
            Return item
        End Function

    End Class
End Namespace
