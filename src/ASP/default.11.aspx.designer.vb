Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control333(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(__BuildControl__control334())
        __ctrl.Add(__BuildControl__control335())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthDisableADUserID() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        AuthDisableADUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthDisableADUserID"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control333(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 79585
        traceData(3) = 336
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the Forms Based Authentication version of Passwordstate, or 'Local Login Accounts' within Passwordstate, disable the feature where users need to regularly change their login password:</strong><br />" & vbCrLf & "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 79921
        traceData(3) = 391
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control337(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(__BuildControl__control338())
        __ctrl.Add(__BuildControl__control339())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDisableFormsPasswordResets() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        DisableFormsPasswordResets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DisableFormsPasswordResets"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control337(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 80312
        traceData(3) = 343
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl("     " & vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>Hide 2FA Secrets on the User's Preference screen (Yubikey, One-Time Passwords, and Google Authenticator)</strong><br />" & vbCrLf & "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 80655
        traceData(3) = 308
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control342() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control343() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control341(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(__BuildControl__control342())
        __ctrl.Add(__BuildControl__control343())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHide2FASecrets() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        Hide2FASecrets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Hide2FASecrets"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control341(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 80963
        traceData(3) = 331
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>For either Forms Based authentication accounts, or Local Login accounts, select which Password Strength Policy the user's login passwords must adhere to:</strong><br />" & vbCrLf & "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 81294
        traceData(3) = 352
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        PasswordStrengthComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(307.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 81646
        traceData(3) = 325
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control345() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl("   " & vbCrLf & "                                        " & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                         <strong>Protect against brute force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 81971
        traceData(3) = 397
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBruteForceAttempts() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        BruteForceAttempts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BruteForceAttempts"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 82368
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl("                                   " & vbCrLf & "                                        " & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                         <strong>In the event of a failed Active Directory Login attempt, delay the returned error message by the number of seconds below - to obfuscate whether the failed login was caused by an unknown account, or incorrect password:</strong> " & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 82472
        traceData(3) = 501
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPauseADLoginError() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        PauseADLoginError = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PauseADLoginError"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 82973
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control347() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(" (Setting to 0 will not cause any delay with returning failed login messages)" & vbCrLf & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                        <strong>Hide the following Authentication Options on User's Preferences screen:</strong> " & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 83076
        traceData(3) = 356
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control349() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Passthrough AD Authentication"
        item.Value = "0"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 83744
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control350() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD Authentication"
        item.Value = "1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 83861
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "2"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 83966
        traceData(3) = 69
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Authentication"
        item.Value = "3"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84078
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "4"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84184
        traceData(3) = 69
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control354() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "5"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84296
        traceData(3) = 65
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "6"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84404
        traceData(3) = 62
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control356() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        item.Value = "7"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84509
        traceData(3) = 66
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RSA SecurID Authentication"
        item.Value = "8"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84618
        traceData(3) = 71
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "9"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84732
        traceData(3) = 67
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        item.Value = "10"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84842
        traceData(3) = 66
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control360() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ScramblePad Authentication"
        item.Value = "11"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 84951
        traceData(3) = 72
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control361() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Separate Password"
        item.Value = "12"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 85066
        traceData(3) = 63
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control362() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "YubiKey Authentication"
        item.Value = "13"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 85172
        traceData(3) = 68
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control348(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(__BuildControl__control349())
        __ctrl.Add(__BuildControl__control350())
        __ctrl.Add(__BuildControl__control351())
        __ctrl.Add(__BuildControl__control352())
        __ctrl.Add(__BuildControl__control353())
        __ctrl.Add(__BuildControl__control354())
        __ctrl.Add(__BuildControl__control355())
        __ctrl.Add(__BuildControl__control356())
        __ctrl.Add(__BuildControl__control357())
        __ctrl.Add(__BuildControl__control358())
        __ctrl.Add(__BuildControl__control359())
        __ctrl.Add(__BuildControl__control360())
        __ctrl.Add(__BuildControl__control361())
        __ctrl.Add(__BuildControl__control362())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideAuthenticationOptions() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        HideAuthenticationOptions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideAuthenticationOptions"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New System.Web.UI.WebControls.Unit(330.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CheckBoxes = True
        ctrl.EnableCheckAllItemsCheckBox = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control348(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 83432
        traceData(3) = 1922
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control363() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                </fieldset>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & vbCrLf & "                    </table>" & vbCrLf & "                    " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Time-Based One-Time Password Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for TOTP (Time-Based) One-Time Password Authentication below - TOTP can be hardware token or software based.<br /><br />" & vbCrLf & vbCrLf & "                            <strong>Allow hardware tokens to have a maximum Clock Drift of:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 85354
        traceData(3) = 800
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPMaxClockDrift() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        TOTPMaxClockDrift = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPMaxClockDrift"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 86154
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control364() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(" specify in seconds" & vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Specify the default Time Step setting (seconds) which will apply to new user accounts added to Passwordstate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 86257
        traceData(3) = 289
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

End Class
End Namespace
