Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmergencyAllowedIPRanges() As TextBox
        Dim ctrl As New TextBox()
        EmergencyAllowedIPRanges = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmergencyAllowedIPRanges"
        ctrl.Width = New Unit(950.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54375, 116, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54491, 203, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowedIPPage() As RadPageView
        Dim ctrl As New RadPageView()
        AllowedIPPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowedIPPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control176())
        parser.AddParsedSubObject(__BuildControlAllowedIPRanges())
        parser.AddParsedSubObject(__BuildControl__control177())
        parser.AddParsedSubObject(__BuildControlDeniedIPAuthOption())
        parser.AddParsedSubObject(__BuildControl__control203())
        parser.AddParsedSubObject(__BuildControlRemoteInactivityTimeout())
        parser.AddParsedSubObject(__BuildControl__control204())
        parser.AddParsedSubObject(__BuildControlAPIAllowedIPRanges())
        parser.AddParsedSubObject(__BuildControl__control205())
        parser.AddParsedSubObject(__BuildControlEmergencyAllowedIPRanges())
        parser.AddParsedSubObject(__BuildControl__control206())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 47494, 7222, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Allowed IP Address Ranges Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of API Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54716, 130, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">   " & vbCrLf & "                        <br />" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">General API Settings</legend>" & vbCrLf & "                                <strong>Allow the use of the 'PreventAuditing' parameter when retrieving passwords via the API:</strong>&nbsp;<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 54898, 408, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control209(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control210())
        items.Add(__BuildControl__control211())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowPreventAuditing() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AllowPreventAuditing = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowPreventAuditing"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control209(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55306, 349, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                                 <br />" & vbCrLf & "                                <strong>Enable the 'Toggle Visibility of Web API IDs' menu for users with Modify or Admin rights to the Password List only</strong> (if set to No, all users, regardless of their access rights, will also have access to this menu):" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55655, 336, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control213(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control214())
        items.Add(__BuildControl__control215())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowAPIToggleAdmins() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ShowAPIToggleAdmins = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowAPIToggleAdmins"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control213(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 55991, 300, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                        <br /> " & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Anonymous API Settings & Key</legend>" & vbCrLf & "                             <strong>Allow users to make calls to the Anonymous API:</strong>&nbsp;(The Anonymous API Requires the use of API Keys - either per Password List API Key, or System Wide API Key below.)<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56291, 479, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control217(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control218())
        items.Add(__BuildControl__control219())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAnonAPIAllowed() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AnonAPIAllowed = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AnonAPIAllowed"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control217(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 56770, 343, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                             <br />" & vbCrLf & vbCrLf & "                            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57113, 238, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim ctrl As New Label()
        Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "API Key"
        ctrl.Font.Bold = True
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57351, 82, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57433, 120, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIKey() As TextBox
        Dim ctrl As New TextBox()
        APIKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "APIKey"
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57553, 68, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57621, 46, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As LiteralControl
        Dim ctrl As New LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57743, 16, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewKeyButton() As LinkButton
        Dim ctrl As New LinkButton()
        GenerateNewKeyButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateNewKeyButton"
        ctrl.CssClass = "stLink2"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control223())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57667, 109, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;" & vbCrLf & "                                            <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "            " & vbCrLf & vbCrLf & "                             <br />" & vbCrLf & vbCrLf & "                             <strong>Prevent API Keys being included in the QueryString of the API Method call, instead of in the Header Request:</strong>&nbsp;<br />" & vbCrLf & "                                    (Note: Specifying the API Keys in the QueryString is less secure than the Header Request)" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57776, 644, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control225(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control226())
        items.Add(__BuildControl__control227())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPreventAPIKeyQS() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        PreventAPIKeyQS = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventAPIKeyQS"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control225(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58420, 308, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & "                               " & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Windows Integrated API Settings</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                               <strong>Allow users to make calls to the Windows Integrated API:</strong>&nbsp;(The Windows Integrated API does not use API Keys, instead the calling script must pass the authenticated user)." & vbCrLf & "                                  &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58728, 548, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImg1() As ImageButton
        Dim ctrl As New ImageButton()
        Img1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Img1"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        ctrl.ToolTip = "When this option is enabled, you can further restrict which users are allowed to make calls to this API on the Feature Access screen."
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59276, 303, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                 <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59579, 75, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control230(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control231())
        items.Add(__BuildControl__control232())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlWinAPIAllowed() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        WinAPIAllowed = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WinAPIAllowed"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control230(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59654, 342, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                              </div>" & vbCrLf & vbCrLf & "                            </fieldset>" & vbCrLf & "                                " & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Hosts API Key</legend>" & vbCrLf & "                             By creating a Hosts API Key below, you can create/delete Hosts records via the API.<br /><br />" & vbCrLf & "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59996, 598, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As New Label()
        Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60594, 65, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60659, 112, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsAPIKey() As TextBox
        Dim ctrl As New TextBox()
        HostsAPIKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostsAPIKey"
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60771, 73, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60844, 42, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As LiteralControl
        Dim ctrl As New LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60967, 16, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewHostsKeyButton() As LinkButton
        Dim ctrl As New LinkButton()
        GenerateNewHostsKeyButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateNewHostsKeyButton"
        ctrl.CssClass = "stLink2"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control236())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 60886, 114, False})
        Return ctrl
    End Function
End Class
End Namespace
