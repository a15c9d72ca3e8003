Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlTOTPDefaultTimeStep method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPDefaultTimeStep() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        TOTPDefaultTimeStep = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "TOTPDefaultTimeStep"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86546, 105, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control365() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(" Generally 30 or 60 seconds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <fieldset style=""width: 1130px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <legend class=""title"">Counter-Based One-Time Password Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Please specify settings for HOTP (Counter-Based) One-Time Password Authentication below - HOTP can be hardware token or software based.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Specify the Look Ahead Window Size for finding a Counter match:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86651, 739, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlHOTPLookAheadWindowSize method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPLookAheadWindowSize() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        HOTPLookAheadWindowSize = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "HOTPLookAheadWindowSize"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87390, 109, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control366() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(" Look ahead (x) number of counters to find a match" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Specify the default number of Digits used for the One-Time Password:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87499, 279, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlHOTPDefaultOTPDigits method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPDefaultOTPDigits() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        HOTPDefaultOTPDigits = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "HOTPDefaultOTPDigits"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87778, 106, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control367 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control367() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(" Generally 6 or 8 digits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <fieldset style=""width: 1130px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <legend class=""title"">YubiKey Authentication Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Please specify settings for YubiKey OTP Authentication - this is for communicating with Yubico's API, and not needed if using either YubiKey TOTP or HOTP.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <table style=""padding: 0px; border: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top;""><strong>Yubico API URL:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top; width: 5px;""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87884, 967, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlYubicoAPIUrl method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlYubicoAPIUrl() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        YubicoAPIUrl = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "YubicoAPIUrl"
        ctrl.MaxLength = 200
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88851, 98, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control368 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control368() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top;""><strong>Yubico API Client ID:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top; width: 5px;""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88949, 355, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlYubicoClientID method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlYubicoClientID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        YubicoClientID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "YubicoClientID"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89304, 100, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control369 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control369() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(" </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top;""><strong>Yubico API Secret Key:</strong></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top; width: 5px;""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89404, 357, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlYubicoSecretKey method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlYubicoSecretKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        YubicoSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "YubicoSecretKey"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.Text = ""

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89761, 121, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control370 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control370() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89882, 42, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlToggleYubikeySecretButton method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlToggleYubikeySecretButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ToggleYubikeySecretButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "ToggleYubikeySecretButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "Click to toggle visibility"
        ctrl.CausesValidation = False

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89924, 181, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control371 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control371() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <fieldset style=""width: 1130px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <legend class=""title"">Primary Site's SAML2 Authentication Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Please specify settings for your SAML2 Provider below for your Primary instance of Passwordstate.<br /><br />                             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Select which field in Passwordstate you want to compare against the SAML Response's Name Identifier - NameID:</strong> (this is also used for other SAML Settings below as well).<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90105, 860, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control373 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control373() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Value = "UserID"
        ctrl.Text = "UserID"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control374 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control374() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Value = "EmailAddress"
        ctrl.Text = "Email Address"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control375 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Value = "UserPrincipalName"
        ctrl.Text = "UserPrincipalName"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control372 method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control372(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control373()
        __ctrl.Add(ctrl1)
        Dim ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control374()
        __ctrl.Add(ctrl2)
        Dim ctrl3 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control375()
        __ctrl.Add(ctrl3)
    End Sub

    '''<summary>
    '''__BuildControlSAMLNameID method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLNameID() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        SAMLNameID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "SAMLNameID"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control372(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90965, 420, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control376 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control376() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           <strong>After SAML Authentication is complete, require users to also perform the selected authentication option below:</strong> (this is also used for other SAML Settings below as well).<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91385, 364, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control378 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "-- Select Authentication Option --"
        ctrl.Value = "0"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91980, 79, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control379 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "AuthAnvil Authentication"
        ctrl.Value = "1"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92090, 69, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control380 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control380() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Duo Authentication"
        ctrl.Value = "2"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92190, 63, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control381 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Email Temporary Pin Code"
        ctrl.Value = "3"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92284, 69, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control382 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "Google Authenticator"
        ctrl.Value = "4"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92384, 65, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control383 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "One-Time Password"
        ctrl.Value = "5"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92480, 62, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control384 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "RADIUS Authentication"
        ctrl.Value = "6"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92573, 66, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control385 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "RSA SecurID Authentication"
        ctrl.Value = "7"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92670, 71, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control386 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "SafeNet Authentication"
        ctrl.Value = "8"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92772, 67, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control387 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "ScramblePad Authentication"
        ctrl.Value = "9"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92870, 71, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control388 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "YubiKey Authentication"
        ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92972, 68, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control377 method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control377(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control378()
        __ctrl.Add(ctrl1)
        Dim ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control379()
        __ctrl.Add(ctrl2)
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control380()
        __ctrl.Add(ctrl3)
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control381()
        __ctrl.Add(ctrl4)
        Dim ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control382()
        __ctrl.Add(ctrl5)
        Dim ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control383()
        __ctrl.Add(ctrl6)
        Dim ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control384()
        __ctrl.Add(ctrl7)
        Dim ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control385()
        __ctrl.Add(ctrl8)
        Dim ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control386()
        __ctrl.Add(ctrl9)
        ctrl10 = Me.__BuildControl__control387()
        __ctrl.Add(ctrl10)
        ctrl11 = Me.__BuildControl__control388()
        __ctrl.Add(ctrl11)
    End Sub

    '''<summary>
    '''__BuildControlPostSAMLAuthentication method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPostSAMLAuthentication() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        PostSAMLAuthentication = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "PostSAMLAuthentication"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")

        Me.__BuildControl__control377(ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91749, 1381, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control389 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>X.509 Certificate:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93130, 177, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlSAMLCertificate method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        SAMLCertificate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "SAMLCertificate"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 7
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93307, 141, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control390 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control390() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Certificate Type</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93448, 143, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control392 control.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control392() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "SHA1"
        ctrl.Value = "SHA1"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93743, 52, False})
        Return ctrl
    End Function

End Class
End Namespace
