Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim form As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim literal1 As System.Web.UI.LiteralControl = __BuildControl__control8()
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim literal2 As System.Web.UI.LiteralControl
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim literal3 As System.Web.UI.LiteralControl
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock
        Dim literal4 As System.Web.UI.LiteralControl
        Dim mainPanelControl As Telerik.Web.UI.RadAjaxPanel
        Dim literal5 As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = form
        parser.AddParsedSubObject(literal1)
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        literal2 = __BuildControl__control9()
        parser.AddParsedSubObject(literal2)
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        literal3 = __BuildControl__control46()
        parser.AddParsedSubObject(literal3)
        scriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        literal4 = __BuildControl__control47()
        parser.AddParsedSubObject(literal4)
        mainPanelControl = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelControl)
        literal5 = __BuildControl__control1336()
        parser.AddParsedSubObject(literal5)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = form
        traceData(1) = Nothing
        traceData(2) = 19019
        traceData(3) = 265523
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1337() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 284542
        traceData(3) = 18
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_systemsettings_default_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim literal1 As System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim literal2 As System.Web.UI.LiteralControl
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim literal3 As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal1)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        literal2 = __BuildControl__control7()
        parser.AddParsedSubObject(literal2)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        literal3 = __BuildControl__control1337()
        parser.AddParsedSubObject(literal3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 942246522
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
