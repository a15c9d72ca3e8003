Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control176() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & vbCrLf &
            "                    <div style=""padding: 10px;"">   " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                        By default, all IP Addresses are allowed to make access the Passwordstate web site and make calls to the API. If you want to restrict which IP Addresses can do this, you can <strong>specify the Allowed IP Ranges below</strong>.<br /><br />" & vbCrLf &
            "                        <strong>Note 1:</strong> You can specify ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168.2.254, or you can specify individual IP Addresses such as 192.168.1.50<br />" & vbCrLf &
            "                        <strong>Note 2:</strong> Specify one IP Address or range per line<br />" & vbCrLf &
            "                        <strong>Note 3:</strong> Regardless of the settings below, you will always be able to access Passwordstate if logged into your web server directly, or via the Emergency Access account<br /><br />" & vbCrLf &
            "" & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">Web Site Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Passwordstate web site below.<br /><br />" & vbCrLf &
            "" & vbCrLf &
            "                            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47549, 1339, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControlAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.AllowedIPRanges = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowedIPRanges"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(950.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48888, 107, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control177() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            <strong>If the Passwordstate web site is accessed outside of one of the IP Ranges listed above, force the user to authenticate using the following method:</strong>" & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Authentication Option:</strong>&nbsp;" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48995, 498, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Deny Access Altogether"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49694, 67, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD Authentication"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49795, 69, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Google Authenticator"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49898, 79, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and RSA SecurID Authentication"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50011, 85, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and ScramblePad Authentication"
        __ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50130, 85, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Email Temporary Pin Code"
        __ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50249, 83, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and AuthAnvil Authentication"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50366, 84, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Duo Authentication"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50484, 78, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and SafeNet Authentication"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50596, 82, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and One-Time Password"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50712, 77, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and RADIUS Authentication"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50823, 81, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and YubiKey Authentication"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50938, 82, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Google Authenticator"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51054, 65, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RSA SecurID Authentication"
        __ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51153, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "ScramblePad Authentication"
        __ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51258, 71, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Temporary Pin Code"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51363, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AuthAnvil Authentication"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51467, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Duo Authentication"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51571, 64, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SafeNet Authentication"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51669, 68, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "One-Time Password"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51771, 63, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Separate Password"
        __ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51868, 62, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control200() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SAML2 Authentication"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51964, 66, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RADIUS Authentication"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52064, 67, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "YubiKey Authentication"
        __ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52167, 68, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Sub __BuildControl__control178(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control179())
        __ctrl.Add(Me.__BuildControl__control180())
        __ctrl.Add(Me.__BuildControl__control181())
        __ctrl.Add(Me.__BuildControl__control182())
        __ctrl.Add(Me.__BuildControl__control183())
        __ctrl.Add(Me.__BuildControl__control184())
        __ctrl.Add(Me.__BuildControl__control185())
        __ctrl.Add(Me.__BuildControl__control186())
        __ctrl.Add(Me.__BuildControl__control187())
        __ctrl.Add(Me.__BuildControl__control188())
        __ctrl.Add(Me.__BuildControl__control189())
        __ctrl.Add(Me.__BuildControl__control190())
        __ctrl.Add(Me.__BuildControl__control191())
        __ctrl.Add(Me.__BuildControl__control192())
        __ctrl.Add(Me.__BuildControl__control193())
        __ctrl.Add(Me.__BuildControl__control194())
        __ctrl.Add(Me.__BuildControl__control195())
        __ctrl.Add(Me.__BuildControl__control196())
        __ctrl.Add(Me.__BuildControl__control197())
        __ctrl.Add(Me.__BuildControl__control198())
        __ctrl.Add(Me.__BuildControl__control199())
        __ctrl.Add(Me.__BuildControl__control200())
        __ctrl.Add(Me.__BuildControl__control201())
        __ctrl.Add(Me.__BuildControl__control202())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControlDeniedIPAuthOption() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.DeniedIPAuthOption = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DeniedIPAuthOption"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control178(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49493, 2832, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & vbCrLf &
            "" & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Inactivity Time Out for sessions outside the Allowed IP Ranges above (mins)</strong>:" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                           ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52325, 232, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControlRemoteInactivityTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.RemoteInactivityTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteInactivityTimeout"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(230.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52557, 102, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control204() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & vbCrLf &
            "                             <br />" & vbCrLf &
            "                       </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">API Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Passwordstate API below - a HTTP Status Code 403 (Forbidden) will be return if outside of these IP Range(s).<br /><br />" & vbCrLf &
            "                            <strong>Note :</strong> Each individual Password List can also have their own specific Allowed IP Ranges by editing the settings for the Password List, and specifying network ranges under the API Key & Settings tab<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52659, 882, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControlAPIAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.APIAllowedIPRanges = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIAllowedIPRanges"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(950.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53541, 110, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> Private Function __BuildControl__control205() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                          <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">Emergency Access Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Emergency Access Login page - a HTTP 404 page doesn't exist will be return if outside of these IP Range(s).<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53651, 724, True})
        Return __ctrl
    End Function
End Class
End Namespace
