Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control911() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "OEM Multilingual Latin I"
            item.Value = "IBM00858"
            item.ToolTip = "CodePage = IBM00858"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 191171
            traceData(3) = 106
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control912() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "OEM United States"
            item.Value = "IBM437"
            item.ToolTip = "CodePage = IBM437"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 191311
            traceData(3) = 95
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control913() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Portuguese (DOS)"
            item.Value = "IBM860"
            item.ToolTip = "CodePage = IBM860"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 191440
            traceData(3) = 94
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control914() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Romanian (Mac)"
            item.Value = "x-mac-romanian"
            item.ToolTip = "CodePage = x-mac-romanian"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 191568
            traceData(3) = 108
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control915() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Swedish (IA5)"
            item.Value = "x-IA5-Swedish"
            item.ToolTip = "CodePage = x-IA5-Swedish"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 191710
            traceData(3) = 105
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control916() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "T.61"
            item.Value = "x-cp20261"
            item.ToolTip = "CodePage = x-cp20261"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 191849
            traceData(3) = 88
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control917() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "TCA Taiwan"
            item.Value = "x-cp20001"
            item.ToolTip = "CodePage = x-cp20001"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 191971
            traceData(3) = 94
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control918() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "TeleText Taiwan"
            item.Value = "x-cp20004"
            item.ToolTip = "CodePage = x-cp20004"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 192099
            traceData(3) = 99
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control919() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Thai (Mac)"
            item.Value = "x-mac-thai"
            item.ToolTip = "CodePage = x-mac-thai"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 192232
            traceData(3) = 96
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control920() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Thai (Windows)"
            item.Value = "windows-874"
            item.ToolTip = "CodePage = windows-874"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 192362
            traceData(3) = 102
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control921() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Turkish (DOS)"
            item.Value = "ibm857"
            item.ToolTip = "CodePage = ibm857"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 192498
            traceData(3) = 91
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control922() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Turkish (ISO)"
            item.Value = "iso-8859-9"
            item.ToolTip = "CodePage = iso-8859-9"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 192623
            traceData(3) = 99
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control923() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Turkish (Mac)"
            item.Value = "x-mac-turkish"
            item.ToolTip = "CodePage = x-mac-turkish"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 192756
            traceData(3) = 105
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control924() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Turkish (Windows)"
            item.Value = "windows-1254"
            item.ToolTip = "CodePage = windows-1254"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 192895
            traceData(3) = 107
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control925() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Ukrainian (Mac)"
            item.Value = "x-mac-ukrainian"
            item.ToolTip = "CodePage = x-mac-ukrainian"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 193036
            traceData(3) = 111
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control926() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Unicode"
            item.Value = "utf-16"
            item.ToolTip = "CodePage = utf-16"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 193181
            traceData(3) = 85
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control927() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Unicode (Big endian)"
            item.Value = "unicodeFFFE"
            item.ToolTip = "CodePage = unicodeFFFE"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 193300
            traceData(3) = 108
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control928() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Unicode (UTF-32 Big endian)"
            item.Value = "utf-32BE"
            item.ToolTip = "CodePage = utf-32BE"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 193442
            traceData(3) = 109
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control929() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Unicode (UTF-32)"
            item.Value = "utf-32"
            item.ToolTip = "CodePage = utf-32"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 193585
            traceData(3) = 94
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control930() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Unicode (UTF-7)"
            item.Value = "utf-7"
            item.ToolTip = "CodePage = utf-7"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 193713
            traceData(3) = 91
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control931() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Unicode (UTF-8)"
            item.Value = "utf-8"
            item.ToolTip = "CodePage = utf-8"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 193838
            traceData(3) = 91
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control932() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "US-ASCII"
            item.Value = "us-ascii"
            item.ToolTip = "CodePage = us-ascii"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 193963
            traceData(3) = 90
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control933() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Vietnamese (Windows)"
            item.Value = "windows-1258"
            item.ToolTip = "CodePage = windows-1258"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 194087
            traceData(3) = 110
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control934() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Wang Taiwan"
            item.Value = "x-cp20005"
            item.ToolTip = "CodePage = x-cp20005"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 194231
            traceData(3) = 95
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control935() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Western European (DOS)"
            item.Value = "ibm850"
            item.ToolTip = "CodePage = ibm850"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 194360
            traceData(3) = 100
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control936() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Western European (IA5)"
            item.Value = "x-IA5"
            item.ToolTip = "CodePage = x-IA5"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 194494
            traceData(3) = 98
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control937() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Western European (ISO)"
            item.Value = "iso-8859-1"
            item.ToolTip = "CodePage = iso-8859-1"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 194626
            traceData(3) = 108
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control938() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Western European (Mac)"
            item.Value = "macintosh"
            item.ToolTip = "CodePage = macintosh"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 194768
            traceData(3) = 106
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control939() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Western European (Windows)"
            item.Value = "Windows-1252"
            item.ToolTip = "CodePage = Windows-1252"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 194908
            traceData(3) = 116
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

    End Class
End Namespace
