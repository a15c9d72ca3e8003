Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control835() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (ISO)"
        item.Value = "iso-8859-7"
        item.ToolTip = "CodePage = iso-8859-7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 180811, 97, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control836() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (Mac)"
        item.Value = "x-mac-greek"
        item.ToolTip = "CodePage = x-mac-greek"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 180942, 99, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control837() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (Windows)"
        item.Value = "windows-1253"
        item.ToolTip = "CodePage = windows-1253"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 181075, 105, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control838() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek, Modern (DOS)"
        item.Value = "ibm869"
        item.ToolTip = "CodePage = ibm869"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 181214, 97, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control839() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (DOS)"
        item.Value = "DOS-862"
        item.ToolTip = "CodePage = DOS-862"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 181345, 92, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control840() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (ISO-Logical)"
        item.Value = "iso-8859-8-I"
        item.ToolTip = "CodePage = iso-8859-8-I"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 181471, 110, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control841() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (ISO-Visual)"
        item.Value = "iso-8859-8"
        item.ToolTip = "CodePage = iso-8859-8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 181615, 105, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control842() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (Mac)"
        item.Value = "x-mac-hebrew"
        item.ToolTip = "CodePage = x-mac-hebrew"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 181754, 102, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control843() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (Windows)"
        item.Value = "windows-1255"
        item.ToolTip = "CodePage = windows-1255"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 181890, 106, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control844() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Arabic)"
        item.Value = "IBM420"
        item.ToolTip = "CodePage = IBM420"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 182030, 97, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control845() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Cyrillic Russian)"
        item.Value = "IBM880"
        item.ToolTip = "CodePage = IBM880"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 182161, 107, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control846() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"
        item.Value = "cp1025"
        item.ToolTip = "CodePage = cp1025"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 182302, 117, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control847() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Denmark-Norway)"
        item.Value = "IBM277"
        item.ToolTip = "CodePage = IBM277"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 182453, 105, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control848() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Denmark-Norway-Euro)"
        item.Value = "IBM01142"
        item.ToolTip = "CodePage = IBM01142"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 182592, 114, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control849() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Finland-Sweden)"
        item.Value = "IBM278"
        item.ToolTip = "CodePage = IBM278"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 182740, 105, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control850() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Finland-Sweden-Euro)"
        item.Value = "IBM01143"
        item.ToolTip = "CodePage = IBM01143"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 182879, 114, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control851() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (France)"
        item.Value = "IBM297"
        item.ToolTip = "CodePage = IBM297"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 183027, 97, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control852() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (France-Euro)"
        item.Value = "IBM01147"
        item.ToolTip = "CodePage = IBM01147"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 183158, 106, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control853() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Germany)"
        item.Value = "IBM273"
        item.ToolTip = "CodePage = IBM273"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 183298, 98, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control854() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Germany-Euro)"
        item.Value = "IBM01141"
        item.ToolTip = "CodePage = IBM01141"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 183430, 107, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control855() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Greek Modern)"
        item.Value = "cp875"
        item.ToolTip = "CodePage = cp875"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 183571, 101, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control856() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Greek)"
        item.Value = "IBM423"
        item.ToolTip = "CodePage = IBM423"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 183706, 96, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control857() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Hebrew)"
        item.Value = "IBM424"
        item.ToolTip = "CodePage = IBM424"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 183836, 97, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control858() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Icelandic)"
        item.Value = "IBM871"
        item.ToolTip = "CodePage = IBM871"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 183967, 100, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control859() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Icelandic-Euro)"
        item.Value = "IBM01149"
        item.ToolTip = "CodePage = IBM01149"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 184101, 109, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control860() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (International)"
        item.Value = "IBM500"
        item.ToolTip = "CodePage = IBM500"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 184244, 104, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control861() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (International-Euro)"
        item.Value = "IBM01148"
        item.ToolTip = "CodePage = IBM01148"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 184382, 113, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control862() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Italy)"
        item.Value = "IBM280"
        item.ToolTip = "CodePage = IBM280"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 184529, 96, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control863() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Italy-Euro)"
        item.Value = "IBM01144"
        item.ToolTip = "CodePage = IBM01144"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 184659, 105, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control864() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Japanese katakana)"
        item.Value = "IBM290"
        item.ToolTip = "CodePage = IBM290"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 184798, 108, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control865() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Korean Extended)"
        item.Value = "x-EBCDIC-KoreanExtended"
        item.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 184940, 140, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control866() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Multilingual Latin-2)"
        item.Value = "IBM870"
        item.ToolTip = "CodePage = IBM870"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 185114, 111, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control867() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Spain)"
        item.Value = "IBM284"
        item.ToolTip = "CodePage = IBM284"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 185259, 96, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control868() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Spain-Euro)"
        item.Value = "IBM01145"
        item.ToolTip = "CodePage = IBM01145"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 185389, 105, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control869() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Thai)"
        item.Value = "IBM-Thai"
        item.ToolTip = "CodePage = IBM-Thai"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 185528, 99, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control870() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Turkish Latin-5)"
        item.Value = "IBM1026"
        item.ToolTip = "CodePage = IBM1026"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 185661, 108, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control871() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (Turkish)"
        item.Value = "IBM905"
        item.ToolTip = "CodePage = IBM905"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 185803, 98, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control872() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "IBM EBCDIC (UK)"
        item.Value = "IBM285"
        item.ToolTip = "CodePage = IBM285"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 185935, 93, False})
        Return item
    End Function

End Class
End Namespace
