Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExportPasswordsAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.ExportPasswordsAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportPasswordsAlert"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control575(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 138488, 676, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control579() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                    <br /><br /><br />" & vbCrLf &
            "                                            " & vbCrLf &
            "                    <strong>Use the following settings to send emails from within Passwordstate:</strong>" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <table class=""style1"">" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Email Server Host Name</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139164, 572, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmailServer() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.EmailServer = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailServer"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139736, 89, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control580() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Email Server Port Number</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 139825, 375, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPortNumber() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PortNumber = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PortNumber"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140200, 88, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control581() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Send From Email Address</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140288, 374, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMB_SMTPAddress() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.MB_SMTPAddress = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MB_SMTPAddress"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140662, 92, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control582() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Use Mailbox to Send</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 140754, 370, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control584() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control585() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Selected = True
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control583(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control584()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control585()
        __ctrl.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUseMailboxtoSend() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.UseMailboxtoSend = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UseMailboxtoSend"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showHideAccountSettings();")
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control583(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141124, 365, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control586() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Send Mail via TLS</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141489, 367, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control588() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control589() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Selected = True
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control587(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control588()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control589()
        __ctrl.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMailTLS() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.MailTLS = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MailTLS"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control587(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 141856, 319, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control590() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                     </table>" & vbCrLf &
            vbCrLf &
            "                     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142175, 124, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control591() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                         <br />" & vbCrLf &
            "                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142385, 60, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.Image9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image9"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142445, 99, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control592() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl("&nbsp;Note: If you have the account below stored in a Password List and the account is configured for Password Resets, then the password below will also be updated once the reset occurs." & vbCrLf &
            "                         <br /><br />" & vbCrLf &
            "                        <table class=""style1"" style=""vertical-align: top;"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">" & vbCrLf &
            "                                    User Name</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142544, 615, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.UserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName"
        ctrl.MaxLength = 50
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143159, 85, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control593() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">" & vbCrLf &
            "                                    Password</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143244, 386, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.MaxLength = 50
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143630, 152, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control594() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">Domain Name</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 143782, 351, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.DomainName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DomainName"
        ctrl.MaxLength = 50
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144133, 87, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control595() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144220, 130, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMailboxSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MailboxSettings = ctrl
        ctrl.ID = "MailboxSettings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control591())
        parser.AddParsedSubObject(Me.__BuildControlImage9())
        parser.AddParsedSubObject(Me.__BuildControl__control592())
        parser.AddParsedSubObject(Me.__BuildControlUserName())
        parser.AddParsedSubObject(Me.__BuildControl__control593())
        parser.AddParsedSubObject(Me.__BuildControlPassword())
        parser.AddParsedSubObject(Me.__BuildControl__control594())
        parser.AddParsedSubObject(Me.__BuildControlDomainName())
        parser.AddParsedSubObject(Me.__BuildControl__control595())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 142299, 2057, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control596() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <div style=""width: 370px; text-align: right;"">" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144356, 122, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control597() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl("Test Email")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144588, 10, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTestButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.TestButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TestButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "TestEmailSettings('Start');"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control597())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144478, 137, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control598() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    </div>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144615, 74, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmailOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.EmailOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailOptionsPage"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.__BuildControl__control553())
        parser.AddParsedSubObject(Me.__BuildControlFailedLoginAttemptsAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control557())
        parser.AddParsedSubObject(Me.__BuildControlSendSelfDestructFromUser())
        parser.AddParsedSubObject(Me.__BuildControl__control561())
        parser.AddParsedSubObject(Me.__BuildControlFailedLoginThresholdCount())
        parser.AddParsedSubObject(Me.__BuildControl__control562())
        parser.AddParsedSubObject(Me.__BuildControlFailedLoginThresholdTime())
        parser.AddParsedSubObject(Me.__BuildControl__control563())
        parser.AddParsedSubObject(Me.__BuildControlExcessiveEvents())
        parser.AddParsedSubObject(Me.__BuildControl__control564())
        parser.AddParsedSubObject(Me.__BuildControlExcessiveMinutes())
        parser.AddParsedSubObject(Me.__BuildControl__control565())
        parser.AddParsedSubObject(Me.__BuildControlSendAccessRequestsToSecurityAdmins())
        parser.AddParsedSubObject(Me.__BuildControl__control570())
        parser.AddParsedSubObject(Me.__BuildControlSendAccessRequestsTo())
        parser.AddParsedSubObject(Me.__BuildControl__control574())
        parser.AddParsedSubObject(Me.__BuildControlExportPasswordsAlert())
        parser.AddParsedSubObject(Me.__BuildControl__control579())
        parser.AddParsedSubObject(Me.__BuildControlEmailServer())
        parser.AddParsedSubObject(Me.__BuildControl__control580())
        parser.AddParsedSubObject(Me.__BuildControlPortNumber())
        parser.AddParsedSubObject(Me.__BuildControl__control581())
        parser.AddParsedSubObject(Me.__BuildControlMB_SMTPAddress())
        parser.AddParsedSubObject(Me.__BuildControl__control582())
        parser.AddParsedSubObject(Me.__BuildControlUseMailboxtoSend())
        parser.AddParsedSubObject(Me.__BuildControl__control586())
        parser.AddParsedSubObject(Me.__BuildControlMailTLS())
        parser.AddParsedSubObject(Me.__BuildControl__control590())
        parser.AddParsedSubObject(Me.__BuildControlMailboxSettings())
        parser.AddParsedSubObject(Me.__BuildControl__control596())
        parser.AddParsedSubObject(Me.__BuildControlTestButton())
        parser.AddParsedSubObject(Me.__BuildControl__control598())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 133696, 11015, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control599() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Email Options Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Folder Options Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 144711, 129, True})
        Return ctrl
    End Function
End Class
End Namespace
