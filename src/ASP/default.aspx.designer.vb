Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class admin_systemsettings_default_aspx
        Inherits admin_systemsettings_default

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/systemsettings/Default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/systemsettings/Default.aspx"
                dependencies(1) = "~/admin/systemsettings/default.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 232, 68, True})
            Return literal
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperType As System.Type = System.Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 336, 81, False})
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-8692.min.js""></script>" & vbCrLf &
                "<script src=""/App_JScript/ace.js"" type=""text/javascript"" charset=""utf-8""></script>" & vbCrLf &
                "<script src=""/App_JScript/mode-powershell.js""></script>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 417, 313, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 730, 15, False})
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim literal As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
            litHead = literal
            literal.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 747, 43, False})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "    <style type=""text/css"">" & vbCrLf &
                "        .tdStyle" & vbCrLf &
                "        {" & vbCrLf &
                "        " & vbTab & "height: 30px;" & vbCrLf &
                "        " & vbTab & "vertical-align: text-top;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        .style1" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 100%;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style2" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 190px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style3" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style7" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style10" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 405px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style11" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 396px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style12" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style13" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 177px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style14" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 437px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style15" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 26px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style17" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        div.RadUpload .ruFakeInput" & vbCrLf &
                "        {" & vbCrLf &
                "            visibility: hidden;" & vbCrLf &
                "            width: 0;" & vbCrLf &
                "            padding: 0;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        div.RadUpload .ruFileInput" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 1; /* leave without the px, otherwise the upload button doesn't work*/" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        .ruBrowse" & vbCrLf &
                "       {" & vbCrLf &
                "           background-position: 0 -46px !important;" & vbCrLf &
                "           width: 120px !important;" & vbCrLf &
                "       }" & vbCrLf &
                vbCrLf &
                "       #editor { " & vbCrLf &
                "            position: relative;" & vbCrLf &
                "            top: 0;" & vbCrLf &
                "            right: 0;" & vbCrLf &
                "            bottom: 0;" & vbCrLf &
                "            left: 0;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        #editor {" & vbCrLf &
                "            border: 1px solid #DDD;" & vbCrLf &
                "            border-radius: 4px;" & vbCrLf &
                "            border-bottom-right-radius: 0px;" & vbCrLf &
                "            margin-top: 5px;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "         .wrap {" & vbCrLf &
                "            width: 880px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .cfgContent {" & vbCrLf &
                "            overflow: hidden;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .clearfix {" & vbCrLf &
                "            content: '';" & vbCrLf &
                "            clear: both;" & vbCrLf &
                "            display: block;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .thumbnailMode {" & vbCrLf &
                "            float: right;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .config {" & vbCrLf &
                "            margin-left: 40px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .config," & vbCrLf &
                "        .galleries," & vbCrLf &
                "        .contentMode {" & vbCrLf &
                "            float: left;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .contentMode {" & vbCrLf &
                "            margin-right: 20px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "   " & vbCrLf &
                "        .RadImageGallery .rigControlsSet {" & vbCrLf &
                "            display: none !important;" & vbCrLf &
                "        }" & vbCrLf &
                "        " & vbCrLf &
                "        div.RadImageGallery .rigActiveImage img {" & vbCrLf &
                "            padding: 0px !important;   " & vbCrLf &
                "            height: 100% !important;" & vbCrLf &
                "            width: 100% !important" & vbCrLf &
                "        }" & vbCrLf &
                "    </style>" & vbCrLf &
                " ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 790, 2911, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 3701, 15295, False})
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 3757, 264, True})
            Me.WriteUTF8ResourceString(__w, 0, 264, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 4021, 43, False})
            __w.Write(Session("SelfDestructBackgroundImage"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 4064, 42, True})
            __w.Write("';" & vbCrLf & "            var imageGallery = $find('")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 4106, 30, False})
            __w.Write(RadImageGallery1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 4136, 13005, True})
            Me.WriteUTF8ResourceString(__w, 264, 13005, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 17141, 45, False})
            __w.Write(MobileAccessPermissionsDefault.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 17186, 149, True})
            __w.Write(""").find('input').prop('disabled', '');" & vbCrLf &
                "        }" & vbCrLf &
                "        else {" & vbCrLf &
                "            setRadVal('MobileAccessPermissionsDefault', 'False')" & vbCrLf &
                "            $(""#")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 17335, 45, False})
            __w.Write(MobileAccessPermissionsDefault.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 17380, 1505, True})
            Me.WriteUTF8ResourceString(__w, 13269, 1505, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 18885, 34, False})
            __w.Write(BrandingImageIndex.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 18919, 54, True})
            __w.Write("').value = args.get_itemIndex();" & vbCrLf & "    }" & vbCrLf & vbCrLf & "</script>" & vbCrLf)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
            Dim scripts As System.Web.UI.LiteralControl
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim headLiteral As System.Web.UI.WebControls.Literal
            Dim styles As System.Web.UI.LiteralControl
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(link)
            scripts = __BuildControl__control4()
            parser.AddParsedSubObject(scripts)
            title = __BuildControl__control5()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            styles = __BuildControl__control6()
            parser.AddParsedSubObject(styles)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 300, 18705, False})
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 19005, 14, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 19051, 7, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            scriptManager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 19058, 119, False})
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 19177, 6, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "ToggleDuoSecretKeyButton"
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "DuoSecretKey"
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim toggleButton As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control13()
            __ctrl.Add(toggleButton)
            Dim secretKey As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control14()
            __ctrl.Add(secretKey)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ToggleDuoSecretKeyButton"
            __BuildControl__control12(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "PasswordstateLogo"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "DialogLogo"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "MobileLogo"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "LoginScreenBackground"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "HiddenBackgroundFileName"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim logo As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control17()
            __ctrl.Add(logo)
            Dim dialogLogo As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control18()
            __ctrl.Add(dialogLogo)
            Dim mobileLogo As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control19()
            __ctrl.Add(mobileLogo)
            Dim loginBackground As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control20()
            __ctrl.Add(loginBackground)
            Dim backgroundFileName As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control21()
            __ctrl.Add(backgroundFileName)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RadAjaxManager1"
            __BuildControl__control16(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "MainPanel"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim mainPanelControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control24()
            __ctrl.Add(mainPanelControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "TestButton"
            __BuildControl__control23(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "BaseColorPalettePanel"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim palettePanel As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control27()
            __ctrl.Add(palettePanel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "BaseColorPalette"
            __BuildControl__control26(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "DefaultPasswordGenerator"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim generator As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control30()
            __ctrl.Add(generator)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "PreventPersonalGenerator"
            __BuildControl__control29(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "BackgroundColorPalettePanel"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim palettePanel As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control33()
            __ctrl.Add(palettePanel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "BackgroundColorPalette"
            __BuildControl__control32(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "SaveButton"
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "PasswordstateLogo"
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

    End Class

End Namespace
