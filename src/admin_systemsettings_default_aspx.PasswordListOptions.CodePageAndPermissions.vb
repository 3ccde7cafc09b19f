' Builds, in code, the part of the system settings page that chooses a character encoding and the
' password list permission options. It creates a code page drop-down and, after bold HTML prompts,
' two check box lists and three radio button lists. Every item builder creates one entry, but only
' the RadComboBoxItem builders apply the page skin and report to __PageInspector_SetTraceData; the
' ListItem builders set just Value and Text. Each list has a filler that adds its entries in
' display order. Each list builder assigns the page field, sets the ID and layout, fills Items and
' then reports the control. The two check box lists post back on every click, while the radio
' button lists wait for the next postback.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' With Just My Code enabled, the debugger steps over this builder. It builds the IBM850 DOS
    ''' entry. Value is the encoding name posted when the user picks it, and ToolTip repeats that
    ''' name after "CodePage = ", so editing one string means editing the other to keep them
    ''' matching.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control954() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before Text, Value and ToolTip are set, so those explicit
        ' assignments take precedence over any skin values.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (DOS)"
        item.Value = "ibm850"
        item.ToolTip = "CodePage = ibm850"
        ' Dim traceData(4) declares an upper bound of 4, which gives five slots, 0 through 4. This
        ' is the same five-element shape as the inline arrays used elsewhere for the same call.
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        ' The two integers in slots 2 and 3 differ per builder and are passed through as they
        ' stand.
        traceData(2) = 202297
        traceData(3) = 100
        ' The last slot is False for items and controls. The literal builders below put True
        ' there.
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' The Value "x-IA5" keeps its "x-" prefix and mixed case. Each code page Value is stored
    ''' exactly as written, so matching a saved setting depends on how that comparison treats case.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control955() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (IA5)"
        item.Value = "x-IA5"
        item.ToolTip = "CodePage = x-IA5"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 202431
        traceData(3) = 98
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' "iso-8859-1" is lower case, unlike "Windows-1252" two builders later. There is no common
    ''' casing rule across the code page Values.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control956() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (ISO)"
        item.Value = "iso-8859-1"
        item.ToolTip = "CodePage = iso-8859-1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 202563
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' The Mac entry posts "macintosh", and as in the other code page entries, the tooltip shows
    ''' the same string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control957() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (Mac)"
        item.Value = "macintosh"
        item.ToolTip = "CodePage = macintosh"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 202705
        traceData(3) = 106
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' This is the last entry that control816 adds, so Western European (Windows) appears at the
    ''' bottom of the drop-down.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control958() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (Windows)"
        item.Value = "Windows-1252"
        item.ToolTip = "CodePage = Windows-1252"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 202845
        traceData(3) = 116
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Fills the code page drop-down with 142 entries, one for each builder from control817 through
    ''' control958, in that order. The five Western European entries built above are the last five
    ''' added. Each builder returns a new item, so the list holds exactly one entry per call here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control816(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item817 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control817()
        items.Add(item817)
        Dim item818 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control818()
        items.Add(item818)
        Dim item819 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control819()
        items.Add(item819)
        Dim item820 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control820()
        items.Add(item820)
        Dim item821 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control821()
        items.Add(item821)
        Dim item822 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control822()
        items.Add(item822)
        Dim item823 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control823()
        items.Add(item823)
        Dim item824 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control824()
        items.Add(item824)
        Dim item825 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control825()
        items.Add(item825)
        Dim item826 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control826()
        items.Add(item826)
        Dim item827 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control827()
        items.Add(item827)
        Dim item828 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control828()
        items.Add(item828)
        Dim item829 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control829()
        items.Add(item829)
        Dim item830 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control830()
        items.Add(item830)
        Dim item831 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control831()
        items.Add(item831)
        Dim item832 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control832()
        items.Add(item832)
        Dim item833 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control833()
        items.Add(item833)
        Dim item834 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control834()
        items.Add(item834)
        Dim item835 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control835()
        items.Add(item835)
        Dim item836 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control836()
        items.Add(item836)
        Dim item837 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control837()
        items.Add(item837)
        Dim item838 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control838()
        items.Add(item838)
        Dim item839 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control839()
        items.Add(item839)
        Dim item840 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control840()
        items.Add(item840)
        Dim item841 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control841()
        items.Add(item841)
        Dim item842 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control842()
        items.Add(item842)
        Dim item843 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control843()
        items.Add(item843)
        Dim item844 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control844()
        items.Add(item844)
        Dim item845 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control845()
        items.Add(item845)
        Dim item846 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control846()
        items.Add(item846)
        Dim item847 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control847()
        items.Add(item847)
        Dim item848 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control848()
        items.Add(item848)
        Dim item849 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control849()
        items.Add(item849)
        Dim item850 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control850()
        items.Add(item850)
        Dim item851 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control851()
        items.Add(item851)
        Dim item852 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control852()
        items.Add(item852)
        Dim item853 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control853()
        items.Add(item853)
        Dim item854 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control854()
        items.Add(item854)
        Dim item855 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control855()
        items.Add(item855)
        Dim item856 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control856()
        items.Add(item856)
        Dim item857 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control857()
        items.Add(item857)
        Dim item858 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control858()
        items.Add(item858)
        Dim item859 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control859()
        items.Add(item859)
        Dim item860 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control860()
        items.Add(item860)
        Dim item861 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control861()
        items.Add(item861)
        Dim item862 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control862()
        items.Add(item862)
        Dim item863 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control863()
        items.Add(item863)
        ' There is no sorting or grouping step. The entries appear exactly in the sequence of
        ' these Add calls, so a new encoding goes wherever its two lines are inserted.
        Dim item864 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control864()
        items.Add(item864)
        Dim item865 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control865()
        items.Add(item865)
        Dim item866 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control866()
        items.Add(item866)
        Dim item867 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control867()
        items.Add(item867)
        Dim item868 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control868()
        items.Add(item868)
        Dim item869 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control869()
        items.Add(item869)
        Dim item870 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control870()
        items.Add(item870)
        Dim item871 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control871()
        items.Add(item871)
        Dim item872 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control872()
        items.Add(item872)
        Dim item873 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control873()
        items.Add(item873)
        Dim item874 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control874()
        items.Add(item874)
        Dim item875 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control875()
        items.Add(item875)
        Dim item876 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control876()
        items.Add(item876)
        Dim item877 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control877()
        items.Add(item877)
        Dim item878 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control878()
        items.Add(item878)
        Dim item879 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control879()
        items.Add(item879)
        Dim item880 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control880()
        items.Add(item880)
        Dim item881 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control881()
        items.Add(item881)
        Dim item882 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control882()
        items.Add(item882)
        Dim item883 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control883()
        items.Add(item883)
        Dim item884 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control884()
        items.Add(item884)
        Dim item885 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control885()
        items.Add(item885)
        Dim item886 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control886()
        items.Add(item886)
        Dim item887 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control887()
        items.Add(item887)
        Dim item888 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control888()
        items.Add(item888)
        Dim item889 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control889()
        items.Add(item889)
        Dim item890 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control890()
        items.Add(item890)
        Dim item891 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control891()
        items.Add(item891)
        Dim item892 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control892()
        items.Add(item892)
        Dim item893 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control893()
        items.Add(item893)
        Dim item894 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control894()
        items.Add(item894)
        Dim item895 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control895()
        items.Add(item895)
        Dim item896 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control896()
        items.Add(item896)
        Dim item897 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control897()
        items.Add(item897)
        Dim item898 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control898()
        items.Add(item898)
        Dim item899 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control899()
        items.Add(item899)
        Dim item900 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control900()
        items.Add(item900)
        Dim item901 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control901()
        items.Add(item901)
        Dim item902 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control902()
        items.Add(item902)
        Dim item903 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control903()
        items.Add(item903)
        Dim item904 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control904()
        items.Add(item904)
        Dim item905 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control905()
        items.Add(item905)
        Dim item906 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control906()
        items.Add(item906)
        Dim item907 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control907()
        items.Add(item907)
        Dim item908 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control908()
        items.Add(item908)
        Dim item909 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control909()
        items.Add(item909)
        Dim item910 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control910()
        items.Add(item910)
        Dim item911 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control911()
        items.Add(item911)
        Dim item912 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control912()
        items.Add(item912)
        Dim item913 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control913()
        items.Add(item913)
        Dim item914 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control914()
        items.Add(item914)
        Dim item915 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control915()
        items.Add(item915)
        Dim item916 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control916()
        items.Add(item916)
        Dim item917 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control917()
        items.Add(item917)
        Dim item918 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control918()
        items.Add(item918)
        Dim item919 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control919()
        items.Add(item919)
        Dim item920 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control920()
        items.Add(item920)
        Dim item921 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control921()
        items.Add(item921)
        Dim item922 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control922()
        items.Add(item922)
        Dim item923 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control923()
        items.Add(item923)
        Dim item924 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control924()
        items.Add(item924)
        Dim item925 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control925()
        items.Add(item925)
        Dim item926 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control926()
        items.Add(item926)
        Dim item927 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control927()
        items.Add(item927)
        Dim item928 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control928()
        items.Add(item928)
        Dim item929 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control929()
        items.Add(item929)
        Dim item930 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control930()
        items.Add(item930)
        Dim item931 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control931()
        items.Add(item931)
        Dim item932 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control932()
        items.Add(item932)
        Dim item933 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control933()
        items.Add(item933)
        Dim item934 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control934()
        items.Add(item934)
        Dim item935 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control935()
        items.Add(item935)
        Dim item936 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control936()
        items.Add(item936)
        Dim item937 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control937()
        items.Add(item937)
        Dim item938 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control938()
        items.Add(item938)
        Dim item939 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control939()
        items.Add(item939)
        Dim item940 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control940()
        items.Add(item940)
        Dim item941 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control941()
        items.Add(item941)
        Dim item942 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control942()
        items.Add(item942)
        Dim item943 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control943()
        items.Add(item943)
        Dim item944 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control944()
        items.Add(item944)
        Dim item945 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control945()
        items.Add(item945)
        Dim item946 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control946()
        items.Add(item946)
        Dim item947 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control947()
        items.Add(item947)
        Dim item948 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control948()
        items.Add(item948)
        Dim item949 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control949()
        items.Add(item949)
        Dim item950 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control950()
        items.Add(item950)
        Dim item951 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control951()
        items.Add(item951)
        Dim item952 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control952()
        items.Add(item952)
        Dim item953 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control953()
        items.Add(item953)
        ' From item954 onward, the entries come from the builders at the top of this file.
        Dim item954 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control954()
        items.Add(item954)
        Dim item955 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control955()
        items.Add(item955)
        Dim item956 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control956()
        items.Add(item956)
        Dim item957 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control957()
        items.Add(item957)
        Dim item958 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control958()
        items.Add(item958)
    End Sub

    ''' <summary>
    ''' Creates the code page drop-down, stores it in the CodePage field, sets its size and spacing,
    ''' fills it through control816 and reports it to the page inspector.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCodePage() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        ' CodePage is set without Me but refers to the same page field. Like the other builders,
        ' it is assigned before any configuration.
        CodePage = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "CodePage"
        comboBox.Skin = "Metro"
        ' At 420 pixels, this is the widest control in this document. The MaxHeight of 300 pixels
        ' makes the 142-entry list scroll when opened.
        comboBox.Width = New Unit(420.0, UnitType.Pixel)
        comboBox.MaxHeight = New Unit(300.0, UnitType.Pixel)
        ' DirectCast succeeds only because RadComboBox implements IAttributeAccessor. The call
        ' writes a raw style attribute with 10 pixels of top padding, double the 5 used on the
        ' mobile authentication drop-down.
        DirectCast(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' The items are added after the appearance is set and before the trace call, so the
        ' reported control already holds its full list.
        __BuildControl__control816(comboBox.Items)
        Dim traceData(4) As Object
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 183490
        ' The second integer here is far larger than in the other trace calls in this file; it is
        ' passed unchanged like the rest.
        traceData(3) = 19557
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    ''' <summary>
    ''' Returns the spacing and bold prompt for the parent folder permission check boxes. The Admin
    ''' rule it mentions is part of the displayed text only, and no code here acts on it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control959() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating nested Password Lists, users must have the following permissions on the parent Folder (Admin access is always allowed):</strong><br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 203047
        traceData(3) = 256
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' ListItem is not a Control, so this builder has no ApplyStyleSheetSkin or trace call. Both
    ''' View and Modify carry Value "True", so the list's SelectedValue cannot tell them apart. Each
    ''' item's Selected flag, read by position or Text, is what identifies the choice.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control961() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "View"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control962() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Modify"
        Return item
    End Function

    ''' <summary>
    ''' Adds View at index 0 and Modify at index 1. Because their Values are equal, these positions
    ''' are what distinguish them, so reordering these lines swaps their meaning for any code that
    ''' reads by index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control960(ByVal items As ListItemCollection)
        Dim item961 As ListItem = __BuildControl__control961()
        items.Add(item961)
        Dim item962 As ListItem = __BuildControl__control962()
        items.Add(item962)
    End Sub

    ''' <summary>
    ''' Builds the check box list of required parent folder permissions. RepeatDirection.Horizontal
    ''' renders View and Modify side by side on one row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCreatePLParentAccess() As CheckBoxList
        Dim list As New CheckBoxList()
        CreatePLParentAccess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "CreatePLParentAccess"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' AutoPostBack True makes each tick or untick submit the page, so the server sees every
        ' change as it happens instead of only at the next postback.
        list.AutoPostBack = True
        ' The items are filled after AutoPostBack is set. Neither item is preselected, so both
        ' boxes start unticked unless the page sets them.
        __BuildControl__control960(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 203303
        traceData(3) = 307
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Returns the spacing and bold prompt before the Modify permission check boxes. Like every
    ''' literal builder, it passes True as the last trace slot.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control963() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Modify permissions for Password Lists can:</strong>&nbsp;" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 203610
        traceData(3) = 157
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Add, Edit and Delete Passwords all use Value "True", so, as with the parent access list,
    ''' only each item's Selected state and position identify which rights are ticked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control965() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Add Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control966() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Edit Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control967() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Delete Passwords"
        Return item
    End Function

    ''' <summary>
    ''' Adds Add, Edit and Delete in that order, at indexes 0, 1 and 2. Any code reading the boxes
    ''' by index depends on this order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control964(ByVal items As ListItemCollection)
        Dim item965 As ListItem = __BuildControl__control965()
        items.Add(item965)
        Dim item966 As ListItem = __BuildControl__control966()
        items.Add(item966)
        Dim item967 As ListItem = __BuildControl__control967()
        items.Add(item967)
    End Sub

    ''' <summary>
    ''' Builds the Modify permission check box list. Like CreatePLParentAccess, it is horizontal and
    ''' posts back on every change.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlModifyPermission() As CheckBoxList
        Dim list As New CheckBoxList()
        ModifyPermission = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ModifyPermission"
        list.RepeatDirection = RepeatDirection.Horizontal
        list.AutoPostBack = True
        __BuildControl__control964(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 203767
        traceData(3) = 408
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Returns the spacing and bold prompt before the Yes/No choice about deleting password lists
    ''' with modify rights.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control968() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users who have modify rights to a Password List to delete the Password List:</strong><br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 204175
        traceData(3) = 199
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Here Value does carry meaning. Yes posts "True" and No posts "False", so SelectedValue maps
    ''' directly to a Boolean string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control970() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control971() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes before No. Neither is marked Selected, so a fresh render has no choice made.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control969(ByVal items As ListItemCollection)
        Dim item970 As ListItem = __BuildControl__control970()
        items.Add(item970)
        Dim item971 As ListItem = __BuildControl__control971()
        items.Add(item971)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No radio list for deletion by users with modify rights. No item is
    ''' preselected and AutoPostBack is not set, so SelectedValue is an empty string until something
    ''' is chosen, and a change travels only with the next postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPLModifyDelete() As RadioButtonList
        Dim list As New RadioButtonList()
        PLModifyDelete = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "PLModifyDelete"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control969(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 204374
        traceData(3) = 283
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Returns the spacing and bold prompt before the recycle bin rights choice.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control972() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>To access the Recycle Bin for Password Lists, you must have the following permissions on the Password List:</strong>&nbsp;" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 204657
        traceData(3) = 248
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' The Value answers whether administrator rights are required. "Administrator Rights" posts
    ''' "True", and "Modify Rights", built next, posts "False".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control974() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Administrator Rights"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control975() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Modify Rights"
        Return item
    End Function

    ''' <summary>
    ''' Adds Administrator Rights first and Modify Rights second. Neither is preselected, so
    ''' SelectedValue is empty until one is chosen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control973(ByVal items As ListItemCollection)
        Dim item974 As ListItem = __BuildControl__control974()
        items.Add(item974)
        Dim item975 As ListItem = __BuildControl__control975()
        items.Add(item975)
    End Sub

    ''' <summary>
    ''' Builds the horizontal radio list for recycle bin access. As with PLModifyDelete, there is no
    ''' AutoPostBack, so the choice is sent with the next postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlEmptyRecycleAdmin() As RadioButtonList
        Dim list As New RadioButtonList()
        EmptyRecycleAdmin = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "EmptyRecycleAdmin"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control973(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 204905
        traceData(3) = 314
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    ''' <summary>
    ''' Returns the spacing and the longest bold prompt in this document, placed before the Security
    ''' Administrator self-permission choice. Its vbCrLf and space runs are emitted exactly as
    ''' written.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control976() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                                               " & vbCrLf & "                        <strong>When administering Password List permissions from within the 'Administration' area, prevent Security Administrators from granting themselves permissions to passwords - either via their own account, or security groups which they are a member of:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 205219
        traceData(3) = 435
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Selected = True makes Yes the initial choice. This is the only item in this document built
    ''' with Selected set, so a fresh render posts "True" here unless the page changes it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control978() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No posts "False". Picking it clears Yes, because a radio button list holds a single
    ''' selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control979() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes before No, so the preselected item is at index 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control977(ByVal items As ListItemCollection)
        Dim item978 As ListItem = __BuildControl__control978()
        items.Add(item978)
        Dim item979 As ListItem = __BuildControl__control979()
        items.Add(item979)
    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No radio list for the Security Administrator self-permission rule.
    ''' It is filled by control977, which carries the only preselected item, and it has no
    ''' AutoPostBack.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPreventSecAdminPLPermissions() As RadioButtonList
        Dim list As New RadioButtonList()
        PreventSecAdminPLPermissions = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "PreventSecAdminPLPermissions"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control977(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 205654
        traceData(3) = 313
        traceData(4) = False
        ' The control is reported to the page inspector after its items are added, matching the
        ' order used by every list builder in this document.
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function
End Class
End Namespace
