Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "ScramblePadMinPinLength"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UsageTrackingDIV"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control36()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control37()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control38()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control39()
        __ctrl.Add(updatedControl4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SaveButton"
        __BuildControl__control35(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "SaveCloseButton"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PasswordstateLogo"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "ScramblePadMinPinLength"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UsageTrackingDIV"
        ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control42()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control43()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control44()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control45()
        __ctrl.Add(updatedControl4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SaveCloseButton"
        __BuildControl__control41(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting1 As Telerik.Web.UI.AjaxSetting = __BuildControl__control11()
        __ctrl.Add(setting1)
        Dim setting2 As Telerik.Web.UI.AjaxSetting = __BuildControl__control15()
        __ctrl.Add(setting2)
        Dim setting3 As Telerik.Web.UI.AjaxSetting = __BuildControl__control22()
        __ctrl.Add(setting3)
        Dim setting4 As Telerik.Web.UI.AjaxSetting = __BuildControl__control25()
        __ctrl.Add(setting4)
        Dim setting5 As Telerik.Web.UI.AjaxSetting = __BuildControl__control28()
        __ctrl.Add(setting5)
        Dim setting6 As Telerik.Web.UI.AjaxSetting = __BuildControl__control31()
        __ctrl.Add(setting6)
        Dim setting7 As Telerik.Web.UI.AjaxSetting = __BuildControl__control34()
        __ctrl.Add(setting7)
        Dim setting8 As Telerik.Web.UI.AjaxSetting = __BuildControl__control40()
        __ctrl.Add(setting8)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control10(ctrl.AjaxSettings)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 19183
        traceData(3) = 3210
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 22393
        traceData(3) = 8
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
        Dim ctrl As New Telerik.Web.UI.RadScriptBlock()
        RadScriptBlock1 = ctrl
        ctrl.ID = "RadScriptBlock1"
        ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadScriptBlock1))
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 22401
        traceData(3) = 6237
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 22461
        traceData(3) = 1009
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        Me.WriteUTF8ResourceString(__w, 14774, 1009, True)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 23470
        traceData(3) = 31
        traceData(4) = False
        Me.__PageInspector_BeginRenderTracing(traceData)
        __w.Write(RadAjaxManager1.ClientID)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 23501
        traceData(3) = 715
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        Me.WriteUTF8ResourceString(__w, 15783, 715, True)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 24216
        traceData(3) = 31
        traceData(4) = False
        Me.__PageInspector_BeginRenderTracing(traceData)
        __w.Write(RadAjaxManager1.ClientID)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 24247
        traceData(3) = 715
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        Me.WriteUTF8ResourceString(__w, 16498, 715, True)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 24962
        traceData(3) = 31
        traceData(4) = False
        Me.__PageInspector_BeginRenderTracing(traceData)
        __w.Write(RadAjaxManager1.ClientID)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 24993
        traceData(3) = 726
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        Me.WriteUTF8ResourceString(__w, 17213, 726, True)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 25719
        traceData(3) = 31
        traceData(4) = False
        Me.__PageInspector_BeginRenderTracing(traceData)
        __w.Write(RadAjaxManager1.ClientID)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
        traceData = New Object(4) {}
        traceData(0) = __w
        traceData(1) = "/Passwordstate8/admin/systemsettings/Default.aspx"
        traceData(2) = 25750
        traceData(3) = 2863
        traceData(4) = True
        Me.__PageInspector_BeginRenderTracing(traceData)
        Me.WriteUTF8ResourceString(__w, 17939, 2863, True)
        traceData = New Object(0) {}
        traceData(0) = __w
        Me.__PageInspector_EndRenderTracing(traceData)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 28638
        traceData(3) = 74
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 28812
        traceData(3) = 189
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 29001
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl("&nbsp;System Settings</div>" & vbCrLf & "    <div class=""line"" style=""width: 170px;""></div>" & vbCrLf & "    System Settings apply to all users in Passwordstate. To modify the system settings, please make changes within the appropriate tabs below, then click on the 'Save' button.<br /><br />" & vbCrLf & vbCrLf & vbCrLf & "            ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 29112
        traceData(3) = 286
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Active Directory Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 29625
        traceData(3) = 65
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Allowed IP Ranges"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 29712
        traceData(3) = 58
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "API"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 29792
        traceData(3) = 44
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Auditing Data"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 29858
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Authentication Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 29934
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Branding"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30019
        traceData(3) = 49
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Check for Updates"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30090
        traceData(3) = 58
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Email Alerts & Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30170
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Folder Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30255
        traceData(3) = 55
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "High Availability Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30332
        traceData(3) = 66
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Hosts"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30420
        traceData(3) = 46
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Miscellaneous"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30488
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Mobile Access Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30564
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password List Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30648
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30732
        traceData(3) = 57
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Reset Options"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30811
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Proxy & Syslog Servers"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30896
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Self Destruct Messages"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 30981
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Usage Tracking"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 31066
        traceData(3) = 55
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "User Acceptance Policy"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = tab
        traceData(1) = Nothing
        traceData(2) = 31143
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return tab
    End Function
End Class
End Namespace
