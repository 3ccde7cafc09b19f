' Builds a set of Telerik RadComboBoxItem objects, one per function. Each item pairs a readable
' character-encoding label (Text) with an encoding name string (Value), and its tooltip is the
' literal "CodePage = " followed by that same name. Every function runs the same sequence: create
' the item, apply the page's stylesheet skin, assign the three strings, then pack the item into a
' five-slot array passed to __PageInspector_SetTraceData before returning it. The functions share
' no fields and take no parameters, so each call yields a fresh, independent item and the
' functions can be called in any order.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' The skin is applied before any property is set. ApplyStyleSheetSkin copies StyleSheetTheme
    ''' values onto the item at the moment it is called, so the explicit Text, Value and ToolTip
    ''' assignments below win over anything the skin supplies. Moving the skin call after them would
    ''' let skin values overwrite the strings.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control878() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Icelandic-Euro)"
        item.Value = "IBM01149"
        item.ToolTip = "CodePage = IBM01149"
        ' In Visual Basic, New Object(4) gives an upper bound of 4, not a length of 4. The array
        ' therefore has five slots, indices 0 through 4, and every one is filled below. Writing
        ' index 5 would throw IndexOutOfRangeException.
        Dim traceData As Object() = New Object(4) {}
        ' Slot 0 stores a reference to the same RadComboBoxItem instance that the function
        ' returns, so the recorded entry and the returned item are one object.
        traceData(0) = item
        traceData(1) = Nothing
        ' Slots 2 and 3 are the only trace values that change from function to function, here
        ' 192038 and 109. Across every function in this file, slot 1 is always Nothing and slot 4
        ' is always False. The integers are boxed into Object because the array is Object-typed.
        traceData(2) = 192038
        traceData(3) = 109
        traceData(4) = False
        ' This call comes after all three strings are assigned and just before Return, so by then
        ' the item referenced in slot 0 is fully configured.
        Me.__PageInspector_SetTraceData(traceData)
        ' The caller receives the only reference this function keeps. Nothing here stores the item
        ' in a field, so what happens to it next depends entirely on the caller.
        Return item
    End Function

    ''' <summary>
    ''' The ToolTip is a hand-written literal that repeats Value after "CodePage = ", for example
    ''' "CodePage = IBM500". Nothing derives one from the other, so changing Value means editing
    ''' ToolTip separately or they will disagree.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control879() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (International)"
        item.Value = "IBM500"
        item.ToolTip = "CodePage = IBM500"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 192181
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' "-Euro" labels in this file pair with IBM011xx values. Icelandic-Euro is IBM01149,
    ''' International-Euro IBM01148, Italy-Euro IBM01144, Spain-Euro IBM01145, UK-Euro IBM01146 and
    ''' US-Canada-Euro IBM01140. The non-Euro counterpart, here International with IBM500, uses a
    ''' different value entirely, so the two can't be matched by string prefix.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control880() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (International-Euro)"
        item.Value = "IBM01148"
        item.ToolTip = "CodePage = IBM01148"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 192319
        traceData(3) = 113
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Italy is paired with IBM280. Its Euro counterpart follows as IBM01144, so the pairing is
    ''' kept only by the Text labels.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control881() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Italy)"
        item.Value = "IBM280"
        item.ToolTip = "CodePage = IBM280"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 192466
        traceData(3) = 96
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Like the other Euro entries, only the Text suffix "-Euro" ties this item to its base entry.
    ''' A lookup keyed on Value sees IBM01144 and IBM280 as unrelated strings.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control882() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Italy-Euro)"
        item.Value = "IBM01144"
        item.ToolTip = "CodePage = IBM01144"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 192596
        traceData(3) = 105
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Katakana entry with value IBM290. The structure is identical to the other functions; only
    ''' the three strings and trace slots 2 and 3 differ.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control883() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Japanese katakana)"
        item.Value = "IBM290"
        item.ToolTip = "CodePage = IBM290"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 192735
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' This Value does not follow the "IBMnnn" shape but uses "x-EBCDIC-KoreanExtended". The
    ''' tooltip still echoes it verbatim, so tooltips show whatever Value string is used, whether
    ''' numeric-style or x-prefixed.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control884() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Korean Extended)"
        item.Value = "x-EBCDIC-KoreanExtended"
        item.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 192877
        traceData(3) = 140
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Multilingual Latin-2 maps to IBM870. Text carries the human description while Value carries
    ''' only the identifier.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control885() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Multilingual Latin-2)"
        item.Value = "IBM870"
        item.ToolTip = "CodePage = IBM870"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 193051
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Spain (IBM284) is the base entry for the Spain-Euro item built next (IBM01145).
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control886() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Spain)"
        item.Value = "IBM284"
        item.ToolTip = "CodePage = IBM284"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 193196
        traceData(3) = 96
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Spain-Euro, IBM01145. Trace slot 3 holds 105 here, the same as the Italy-Euro item, so that
    ''' slot is not unique per function.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control887() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Spain-Euro)"
        item.Value = "IBM01145"
        item.ToolTip = "CodePage = IBM01145"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 193326
        traceData(3) = 105
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' The Value "IBM-Thai" contains a hyphen and letters after the prefix. Code that parses Value
    ''' expecting digits after "IBM" would not handle this entry.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control888() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Thai)"
        item.Value = "IBM-Thai"
        item.ToolTip = "CodePage = IBM-Thai"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 193465
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' One of two Turkish entries. This one is Latin-5 with IBM1026, while the next is plain
    ''' Turkish with IBM905, so both Text and Value differ between them.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control889() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Turkish Latin-5)"
        item.Value = "IBM1026"
        item.ToolTip = "CodePage = IBM1026"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 193598
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Plain Turkish, IBM905. It is distinguishable from the Latin-5 entry above only by the
    ''' "Latin-5" wording in Text and by Value.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control890() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Turkish)"
        item.Value = "IBM905"
        item.ToolTip = "CodePage = IBM905"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 193740
        traceData(3) = 98
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' UK is IBM285. It pairs with the UK-Euro item that follows (IBM01146).
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control891() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (UK)"
        item.Value = "IBM285"
        item.ToolTip = "CodePage = IBM285"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 193872
        traceData(3) = 93
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' UK-Euro, IBM01146. Trace slot 3 here is 102, which differs from the UK item's 93, so the
    ''' slot varies even within a pair.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control892() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (UK-Euro)"
        item.Value = "IBM01146"
        item.ToolTip = "CodePage = IBM01146"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 193999
        traceData(3) = 102
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Value is a String, so the leading zero in "IBM037" is kept exactly. A numeric conversion or
    ''' a comparison against "IBM37" would not match it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control893() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (US-Canada)"
        item.Value = "IBM037"
        item.ToolTip = "CodePage = IBM037"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 194135
        traceData(3) = 100
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' US-Canada-Euro, IBM01140. This is the last of the six Euro entries in this file.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control894() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (US-Canada-Euro)"
        item.Value = "IBM01140"
        item.ToolTip = "CodePage = IBM01140"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 194269
        traceData(3) = 109
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' This item and the next both display the Text "IBM Latin-1" but carry different Values,
    ''' IBM01047 here and IBM00924 next. In the drop-down their labels are identical, and only the
    ''' tooltip or the selected Value tells them apart.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control895() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM Latin-1"
        item.Value = "IBM01047"
        item.ToolTip = "CodePage = IBM01047"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 194412
        traceData(3) = 93
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Same Text as the previous item, but Value IBM00924. Any code that selects by Text will meet
    ''' two matching items here.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control896() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM Latin-1"
        item.Value = "IBM00924"
        item.ToolTip = "CodePage = IBM00924"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 194539
        traceData(3) = 93
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Text, Value and ToolTip here are exactly the same as in __BuildControl__control899. The two
    ''' items differ only in trace slot 2 (194666 versus 194925), so matching by Text or by Value
    ''' cannot tell them apart. Value is lowercase "ibm861", unlike the uppercase IBM values above,
    ''' and an ordinal comparison against "IBM861" would fail.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control897() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Icelandic (DOS)"
        item.Value = "ibm861"
        item.ToolTip = "CodePage = ibm861"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 194666
        traceData(3) = 93
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' The label "IBM5550 Taiwan" is not reflected in the Value "x-cp20003". Text and Value are
    ''' separate literals with no mechanical relation.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control898() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM5550 Taiwan"
        item.Value = "x-cp20003"
        item.ToolTip = "CodePage = x-cp20003"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 194793
        traceData(3) = 98
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Second item with Text "Icelandic (DOS)" and Value "ibm861". It is built independently, so it
    ''' is a distinct object with the same strings as __BuildControl__control897.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control899() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Icelandic (DOS)"
        item.Value = "ibm861"
        item.ToolTip = "CodePage = ibm861"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 194925
        traceData(3) = 93
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Mac Icelandic uses the x-prefixed name "x-mac-icelandic", in lowercase like the other x-
    ''' values in this file.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control900() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Icelandic (Mac)"
        item.Value = "x-mac-icelandic"
        item.ToolTip = "CodePage = x-mac-icelandic"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 195052
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' First of the ISCII entries. Each one's Value is "x-iscii-" plus a two-letter suffix, for
    ''' example Assamese gives x-iscii-as and Bengali gives x-iscii-be. The suffix is written by
    ''' hand in each function and not computed from Text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control901() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Assamese"
        item.Value = "x-iscii-as"
        item.ToolTip = "CodePage = x-iscii-as"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 195197
        traceData(3) = 100
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Bengali, x-iscii-be. Trace slot 3 is 99, which also appears for the Thai, Kannada and
    ''' Punjabi items.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control902() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Bengali"
        item.Value = "x-iscii-be"
        item.ToolTip = "CodePage = x-iscii-be"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 195331
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Devanagari, x-iscii-de. It follows the same two-letter suffix pattern as the other ISCII
    ''' items.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control903() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Devanagari"
        item.Value = "x-iscii-de"
        item.ToolTip = "CodePage = x-iscii-de"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 195464
        traceData(3) = 102
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Gujarati, x-iscii-gu. Only Text, Value, ToolTip and trace slots 2 and 3 change from the
    ''' neighbouring ISCII functions.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control904() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Gujarati"
        item.Value = "x-iscii-gu"
        item.ToolTip = "CodePage = x-iscii-gu"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 195600
        traceData(3) = 100
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Kannada, x-iscii-ka.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control905() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Kannada"
        item.Value = "x-iscii-ka"
        item.ToolTip = "CodePage = x-iscii-ka"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 195734
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Malayalam uses "ma" as its suffix, the same first two letters as the label. The suffixes are
    ''' not checked against Text anywhere here.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control906() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Malayalam"
        item.Value = "x-iscii-ma"
        item.ToolTip = "CodePage = x-iscii-ma"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 195867
        traceData(3) = 101
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Oriya, x-iscii-or.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control907() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Oriya"
        item.Value = "x-iscii-or"
        item.ToolTip = "CodePage = x-iscii-or"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196002
        traceData(3) = 97
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Punjabi is x-iscii-pa. Here the suffix is not the first two letters of the label ("pu"), so
    ''' suffixes cannot be rebuilt by truncating Text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control908() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Punjabi"
        item.Value = "x-iscii-pa"
        item.ToolTip = "CodePage = x-iscii-pa"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196133
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Tamil, x-iscii-ta.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control909() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Tamil"
        item.Value = "x-iscii-ta"
        item.ToolTip = "CodePage = x-iscii-ta"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196266
        traceData(3) = 97
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Telugu, x-iscii-te. This is the last ISCII entry; its trace slot 2 value, 196397, is larger
    ''' than that of every earlier function in the file.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control910() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISCII Telugu"
        item.Value = "x-iscii-te"
        item.ToolTip = "CodePage = x-iscii-te"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196397
        traceData(3) = 98
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' The Text names a standard, "ISO-6937", while the Value is the cp-style name "x-cp20269". The
    ''' tooltip shows the Value, not the label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control911() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ISO-6937"
        item.Value = "x-cp20269"
        item.ToolTip = "CodePage = x-cp20269"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196529
        traceData(3) = 92
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Value "euc-jp" differs from the next item's "EUC-JP" only in letter case. An ordinal string
    ''' comparison treats them as different values, while a case-insensitive comparison treats them
    ''' as equal.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control912() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Japanese (EUC)"
        item.Value = "euc-jp"
        item.ToolTip = "CodePage = euc-jp"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196655
        traceData(3) = 92
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Uppercase "EUC-JP" with a longer, more specific Text. Whether this item and the previous one
    ''' can be told apart by Value depends on how case-sensitively the Value is compared.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control913() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Japanese (JIS 0208-1990 and 0212-1990)"
        item.Value = "EUC-JP"
        item.ToolTip = "CodePage = EUC-JP"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196781
        traceData(3) = 116
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' This item and the next both use Value "iso-2022-jp" and the same ToolTip. Only their Text
    ''' differs, so after a selection, reading Value alone cannot show which of the two labels was
    ''' chosen.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control914() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Japanese (JIS)"
        item.Value = "iso-2022-jp"
        item.ToolTip = "CodePage = iso-2022-jp"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196931
        traceData(3) = 102
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Same Value as the previous item, with a longer label about 1-byte Kana. Its trace slot 3 is
    ''' 128, and like every other function it returns the item as soon as the trace array has been
    ''' passed on.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control915() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Japanese (JIS-Allow 1 byte Kana - SO/SI)"
        item.Value = "iso-2022-jp"
        item.ToolTip = "CodePage = iso-2022-jp"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197067
        traceData(3) = 128
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function
End Class
End Namespace
