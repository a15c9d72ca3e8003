Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''BuildControlAuthenticationPage.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        
        ctrl = New Global.Telerik.Web.UI.RadPageView
        
        Me.AuthenticationPage = ctrl
        
        ctrl.ApplyStyleSheetSkin(Me.Page)
        
        ctrl.ID = "AuthenticationPage"
        
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control294()
        
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl)
        
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlAuthenticationOption()
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control320()
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl3 = Me.__BuildControlAutoPopManualUserID()
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As Global.System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control324()
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl5 = Me.__BuildControlShowDomainsLoginScreens()
        __parser.AddParsedSubObject(__ctrl5)
        
        Dim __ctrl6 As Global.System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control328()
        __parser.AddParsedSubObject(__ctrl6)
        
        Dim __ctrl7 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl7 = Me.__BuildControlTwoStepADAuthentication()
        __parser.AddParsedSubObject(__ctrl7)
        
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control332()
        __parser.AddParsedSubObject(__ctrl8)
        
        Dim __ctrl9 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl9 = Me.__BuildControlAuthDisableADUserID()
        __parser.AddParsedSubObject(__ctrl9)
        
        Dim __ctrl10 As Global.System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control336()
        __parser.AddParsedSubObject(__ctrl10)
        
        Dim __ctrl11 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl11 = Me.__BuildControlDisableFormsPasswordResets()
        __parser.AddParsedSubObject(__ctrl11)
        
        Dim __ctrl12 As Global.System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control340()
        __parser.AddParsedSubObject(__ctrl12)
        
        Dim __ctrl13 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl13 = Me.__BuildControlHide2FASecrets()
        __parser.AddParsedSubObject(__ctrl13)
        
        Dim __ctrl14 As Global.System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control344()
        __parser.AddParsedSubObject(__ctrl14)
        
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBox
        __ctrl15 = Me.__BuildControlPasswordStrengthComboBox()
        __parser.AddParsedSubObject(__ctrl15)
        
        Dim __ctrl16 As Global.System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control345()
        __parser.AddParsedSubObject(__ctrl16)
        
        Dim __ctrl17 As Global.System.Web.UI.WebControls.TextBox
        __ctrl17 = Me.__BuildControlBruteForceAttempts()
        __parser.AddParsedSubObject(__ctrl17)
        
        Dim __ctrl18 As Global.System.Web.UI.LiteralControl
        __ctrl18 = Me.__BuildControl__control346()
        __parser.AddParsedSubObject(__ctrl18)
        
        Dim __ctrl19 As Global.System.Web.UI.WebControls.TextBox
        __ctrl19 = Me.__BuildControlPauseADLoginError()
        __parser.AddParsedSubObject(__ctrl19)
        
        Dim __ctrl20 As Global.System.Web.UI.LiteralControl
        __ctrl20 = Me.__BuildControl__control347()
        __parser.AddParsedSubObject(__ctrl20)
        
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBox
        __ctrl21 = Me.__BuildControlHideAuthenticationOptions()
        __parser.AddParsedSubObject(__ctrl21)
        
        Dim __ctrl22 As Global.System.Web.UI.LiteralControl
        __ctrl22 = Me.__BuildControl__control363()
        __parser.AddParsedSubObject(__ctrl22)
        
        Dim __ctrl23 As Global.System.Web.UI.WebControls.TextBox
        __ctrl23 = Me.__BuildControlTOTPMaxClockDrift()
        __parser.AddParsedSubObject(__ctrl23)
        
        Dim __ctrl24 As Global.System.Web.UI.LiteralControl
        __ctrl24 = Me.__BuildControl__control364()
        __parser.AddParsedSubObject(__ctrl24)
        
        Dim __ctrl25 As Global.System.Web.UI.WebControls.TextBox
        __ctrl25 = Me.__BuildControlTOTPDefaultTimeStep()
        __parser.AddParsedSubObject(__ctrl25)
        
        Dim __ctrl26 As Global.System.Web.UI.LiteralControl
        __ctrl26 = Me.__BuildControl__control365()
        __parser.AddParsedSubObject(__ctrl26)
        
        Dim __ctrl27 As Global.System.Web.UI.WebControls.TextBox
        __ctrl27 = Me.__BuildControlHOTPLookAheadWindowSize()
        __parser.AddParsedSubObject(__ctrl27)
        
        Dim __ctrl28 As Global.System.Web.UI.LiteralControl
        __ctrl28 = Me.__BuildControl__control366()
        __parser.AddParsedSubObject(__ctrl28)
        
        Dim __ctrl29 As Global.System.Web.UI.WebControls.TextBox
        __ctrl29 = Me.__BuildControlHOTPDefaultOTPDigits()
        __parser.AddParsedSubObject(__ctrl29)
        
        Dim __ctrl30 As Global.System.Web.UI.LiteralControl
        __ctrl30 = Me.__BuildControl__control367()
        __parser.AddParsedSubObject(__ctrl30)
        
        Dim __ctrl31 As Global.System.Web.UI.WebControls.TextBox
        __ctrl31 = Me.__BuildControlYubicoAPIUrl()
        __parser.AddParsedSubObject(__ctrl31)
        
        Dim __ctrl32 As Global.System.Web.UI.LiteralControl
        __ctrl32 = Me.__BuildControl__control368()
        __parser.AddParsedSubObject(__ctrl32)
        
        Dim __ctrl33 As Global.System.Web.UI.WebControls.TextBox
        __ctrl33 = Me.__BuildControlYubicoClientID()
        __parser.AddParsedSubObject(__ctrl33)
        
        Dim __ctrl34 As Global.System.Web.UI.LiteralControl
        __ctrl34 = Me.__BuildControl__control369()
        __parser.AddParsedSubObject(__ctrl34)
        
        Dim __ctrl35 As Global.System.Web.UI.WebControls.TextBox
        __ctrl35 = Me.__BuildControlYubicoSecretKey()
        __parser.AddParsedSubObject(__ctrl35)
        
        Dim __ctrl36 As Global.System.Web.UI.LiteralControl
        __ctrl36 = Me.__BuildControl__control370()
        __parser.AddParsedSubObject(__ctrl36)
        
        Dim __ctrl37 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl37 = Me.__BuildControlToggleYubikeySecretButton()
        __parser.AddParsedSubObject(__ctrl37)
        
        Dim __ctrl38 As Global.System.Web.UI.LiteralControl
        __ctrl38 = Me.__BuildControl__control371()
        __parser.AddParsedSubObject(__ctrl38)
        
        Dim __ctrl39 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl39 = Me.__BuildControlSAMLNameID()
        __parser.AddParsedSubObject(__ctrl39)
        
        Dim __ctrl40 As Global.System.Web.UI.LiteralControl
        __ctrl40 = Me.__BuildControl__control376()
        __parser.AddParsedSubObject(__ctrl40)
        
        Dim __ctrl41 As Global.Telerik.Web.UI.RadComboBox
        __ctrl41 = Me.__BuildControlPostSAMLAuthentication()
        __parser.AddParsedSubObject(__ctrl41)
        
        Dim __ctrl42 As Global.System.Web.UI.LiteralControl
        __ctrl42 = Me.__BuildControl__control389()
        __parser.AddParsedSubObject(__ctrl42)
        
        Dim __ctrl43 As Global.System.Web.UI.WebControls.TextBox
        __ctrl43 = Me.__BuildControlSAMLCertificate()
        __parser.AddParsedSubObject(__ctrl43)
        
        Dim __ctrl44 As Global.System.Web.UI.LiteralControl
        __ctrl44 = Me.__BuildControl__control390()
        __parser.AddParsedSubObject(__ctrl44)
        
        Dim __ctrl45 As Global.Telerik.Web.UI.RadComboBox
        __ctrl45 = Me.__BuildControlSAMLCertType()
        __parser.AddParsedSubObject(__ctrl45)
        
        Dim __ctrl46 As Global.System.Web.UI.LiteralControl
        __ctrl46 = Me.__BuildControl__control394()
        __parser.AddParsedSubObject(__ctrl46)
        
        Dim __ctrl47 As Global.System.Web.UI.WebControls.TextBox
        __ctrl47 = Me.__BuildControlSAMLIDPTargetURL()
        __parser.AddParsedSubObject(__ctrl47)
        
        Dim __ctrl48 As Global.System.Web.UI.LiteralControl
        __ctrl48 = Me.__BuildControl__control395()
        __parser.AddParsedSubObject(__ctrl48)
        
        Dim __ctrl49 As Global.System.Web.UI.WebControls.TextBox
        __ctrl49 = Me.__BuildControlSAMLIDPIssuerURL()
        __parser.AddParsedSubObject(__ctrl49)
        
        Dim __ctrl50 As Global.System.Web.UI.LiteralControl
        __ctrl50 = Me.__BuildControl__control396()
        __parser.AddParsedSubObject(__ctrl50)
        
        Dim __ctrl51 As Global.System.Web.UI.WebControls.TextBox
        __ctrl51 = Me.__BuildControlSAMLAudienceRestriction()
        __parser.AddParsedSubObject(__ctrl51)
        
        Dim __ctrl52 As Global.System.Web.UI.LiteralControl
        __ctrl52 = Me.__BuildControl__control397()
        __parser.AddParsedSubObject(__ctrl52)
        
        Dim __ctrl53 As Global.System.Web.UI.WebControls.TextBox
        __ctrl53 = Me.__BuildControlHASAMLCertificate()
        __parser.AddParsedSubObject(__ctrl53)
        
        Dim __ctrl54 As Global.System.Web.UI.LiteralControl
        __ctrl54 = Me.__BuildControl__control398()
        __parser.AddParsedSubObject(__ctrl54)
        
        Dim __ctrl55 As Global.Telerik.Web.UI.RadComboBox
        __ctrl55 = Me.__BuildControlHASAMLCertType()
        __parser.AddParsedSubObject(__ctrl55)
        
        Dim __ctrl56 As Global.System.Web.UI.LiteralControl
        __ctrl56 = Me.__BuildControl__control402()
        __parser.AddParsedSubObject(__ctrl56)
        
        Dim __ctrl57 As Global.System.Web.UI.WebControls.TextBox
        __ctrl57 = Me.__BuildControlHASAMLIDPTargetURL()
        __parser.AddParsedSubObject(__ctrl57)
        
        Dim __ctrl58 As Global.System.Web.UI.LiteralControl
        __ctrl58 = Me.__BuildControl__control403()
        __parser.AddParsedSubObject(__ctrl58)
        
        Dim __ctrl59 As Global.System.Web.UI.WebControls.TextBox
        __ctrl59 = Me.__BuildControlHASAMLIDPIssuerURL()
        __parser.AddParsedSubObject(__ctrl59)
        
        Dim __ctrl60 As Global.System.Web.UI.LiteralControl
        __ctrl60 = Me.__BuildControl__control404()
        __parser.AddParsedSubObject(__ctrl60)
        
        Dim __ctrl61 As Global.System.Web.UI.WebControls.TextBox
        __ctrl61 = Me.__BuildControlHASAMLAudienceRestriction()
        __parser.AddParsedSubObject(__ctrl61)
        
        Dim __ctrl62 As Global.System.Web.UI.LiteralControl
        __ctrl62 = Me.__BuildControl__control405()
        __parser.AddParsedSubObject(__ctrl62)
        
        Dim __ctrl63 As Global.System.Web.UI.WebControls.TextBox
        __ctrl63 = Me.__BuildControlMobileSAMLCertificate()
        __parser.AddParsedSubObject(__ctrl63)
        
        Dim __ctrl64 As Global.System.Web.UI.LiteralControl
        __ctrl64 = Me.__BuildControl__control406()
        __parser.AddParsedSubObject(__ctrl64)
        
        Dim __ctrl65 As Global.Telerik.Web.UI.RadComboBox
        __ctrl65 = Me.__BuildControlMobileSAMLCertType()
        __parser.AddParsedSubObject(__ctrl65)
        
        Dim __ctrl66 As Global.System.Web.UI.LiteralControl
        __ctrl66 = Me.__BuildControl__control410()
        __parser.AddParsedSubObject(__ctrl66)
        
        Dim __ctrl67 As Global.System.Web.UI.WebControls.TextBox
        __ctrl67 = Me.__BuildControlMobileSAMLIDPTargetURL()
        __parser.AddParsedSubObject(__ctrl67)
        
        Dim __ctrl68 As Global.System.Web.UI.LiteralControl
        __ctrl68 = Me.__BuildControl__control411()
        __parser.AddParsedSubObject(__ctrl68)
        
        Dim __ctrl69 As Global.System.Web.UI.WebControls.TextBox
        __ctrl69 = Me.__BuildControlMobileSAMLIDPIssuerURL()
        __parser.AddParsedSubObject(__ctrl69)
        
        Dim __ctrl70 As Global.System.Web.UI.LiteralControl
        __ctrl70 = Me.__BuildControl__control412()
        __parser.AddParsedSubObject(__ctrl70)
        
        Dim __ctrl71 As Global.System.Web.UI.WebControls.TextBox
        __ctrl71 = Me.__BuildControlMobileSAMLAudienceRestriction()
        __parser.AddParsedSubObject(__ctrl71)
        
        Dim __ctrl72 As Global.System.Web.UI.LiteralControl
        __ctrl72 = Me.__BuildControl__control413()
        __parser.AddParsedSubObject(__ctrl72)
        
        Dim __ctrl73 As Global.System.Web.UI.WebControls.TextBox
        __ctrl73 = Me.__BuildControlRADIUSServerIP()
        __parser.AddParsedSubObject(__ctrl73)
        
        Dim __ctrl74 As Global.System.Web.UI.LiteralControl
        __ctrl74 = Me.__BuildControl__control414()
        __parser.AddParsedSubObject(__ctrl74)
        
        Dim __ctrl75 As Global.System.Web.UI.WebControls.TextBox
        __ctrl75 = Me.__BuildControlRADIUSServerPort()
        __parser.AddParsedSubObject(__ctrl75)
        
        Dim __ctrl76 As Global.System.Web.UI.LiteralControl
        __ctrl76 = Me.__BuildControl__control415()
        __parser.AddParsedSubObject(__ctrl76)
        
        Dim __ctrl77 As Global.System.Web.UI.WebControls.TextBox
        __ctrl77 = Me.__BuildControlRADIUSSecret()
        __parser.AddParsedSubObject(__ctrl77)
        
        Dim __ctrl78 As Global.System.Web.UI.LiteralControl
        __ctrl78 = Me.__BuildControl__control416()
        __parser.AddParsedSubObject(__ctrl78)
        
        Dim __ctrl79 As Global.System.Web.UI.WebControls.TextBox
        __ctrl79 = Me.__BuildControlRADIUSRetries()
        __parser.AddParsedSubObject(__ctrl79)
        
        Dim __ctrl80 As Global.System.Web.UI.LiteralControl
        __ctrl80 = Me.__BuildControl__control417()
        __parser.AddParsedSubObject(__ctrl80)
        
        Dim __ctrl81 As Global.System.Web.UI.WebControls.TextBox
        __ctrl81 = Me.__BuildControlRADIUSSendTimeout()
        __parser.AddParsedSubObject(__ctrl81)
        
        Dim __ctrl82 As Global.System.Web.UI.LiteralControl
        __ctrl82 = Me.__BuildControl__control418()
        __parser.AddParsedSubObject(__ctrl82)
        
        Dim __ctrl83 As Global.System.Web.UI.WebControls.TextBox
        __ctrl83 = Me.__BuildControlRADIUSReceiveTimeout()
        __parser.AddParsedSubObject(__ctrl83)
        
        Dim __ctrl84 As Global.System.Web.UI.LiteralControl
        __ctrl84 = Me.__BuildControl__control419()
        __parser.AddParsedSubObject(__ctrl84)
        
        Dim __ctrl85 As Global.System.Web.UI.WebControls.TextBox
        __ctrl85 = Me.__BuildControlRADIUSTTL()
        __parser.AddParsedSubObject(__ctrl85)
        
        Dim __ctrl86 As Global.System.Web.UI.LiteralControl
        __ctrl86 = Me.__BuildControl__control420()
        __parser.AddParsedSubObject(__ctrl86)
        
        Dim __ctrl87 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl87 = Me.__BuildControlRADIUSUsernameReadOnly()
        __parser.AddParsedSubObject(__ctrl87)
        
        Dim __ctrl88 As Global.System.Web.UI.LiteralControl
        __ctrl88 = Me.__BuildControl__control424()
        __parser.AddParsedSubObject(__ctrl88)
        
        Dim __ctrl89 As Global.System.Web.UI.WebControls.TextBox
        __ctrl89 = Me.__BuildControlAuthAnvilURL()
        __parser.AddParsedSubObject(__ctrl89)
        
        Dim __ctrl90 As Global.System.Web.UI.LiteralControl
        __ctrl90 = Me.__BuildControl__control425()
        __parser.AddParsedSubObject(__ctrl90)
        
        Dim __ctrl91 As Global.System.Web.UI.WebControls.TextBox
        __ctrl91 = Me.__BuildControlAuthAnvilSiteID()
        __parser.AddParsedSubObject(__ctrl91)
        
        Dim __ctrl92 As Global.System.Web.UI.LiteralControl
        __ctrl92 = Me.__BuildControl__control426()
        __parser.AddParsedSubObject(__ctrl92)
        
        Dim __ctrl93 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl93 = Me.__BuildControlAuthAnvilUsernameAutoPop()
        __parser.AddParsedSubObject(__ctrl93)
        
        Dim __ctrl94 As Global.System.Web.UI.LiteralControl
        __ctrl94 = Me.__BuildControl__control430()
        __parser.AddParsedSubObject(__ctrl94)
        
        Dim __ctrl95 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl95 = Me.__BuildControlAuthAnvilUsernameReadOnly()
        __parser.AddParsedSubObject(__ctrl95)
        
        Dim __ctrl96 As Global.System.Web.UI.LiteralControl
        __ctrl96 = Me.__BuildControl__control434()
        __parser.AddParsedSubObject(__ctrl96)
        
        Dim __ctrl97 As Global.System.Web.UI.WebControls.TextBox
        __ctrl97 = Me.__BuildControlDuoIntegrationKey()
        __parser.AddParsedSubObject(__ctrl97)
        
        Dim __ctrl98 As Global.System.Web.UI.LiteralControl
        __ctrl98 = Me.__BuildControl__control435()
        __parser.AddParsedSubObject(__ctrl98)
        
        Dim __ctrl99 As Global.System.Web.UI.WebControls.TextBox
        __ctrl99 = Me.__BuildControlDuoSecretKey()
        __parser.AddParsedSubObject(__ctrl99)
        
        Dim __ctrl100 As Global.System.Web.UI.LiteralControl
        __ctrl100 = Me.__BuildControl__control436()
        __parser.AddParsedSubObject(__ctrl100)
        
        Dim __ctrl101 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl101 = Me.__BuildControlToggleDuoSecretKeyButton()
        __parser.AddParsedSubObject(__ctrl101)
        
        Dim __ctrl102 As Global.System.Web.UI.LiteralControl
        __ctrl102 = Me.__BuildControl__control437()
        __parser.AddParsedSubObject(__ctrl102)
        
        Dim __ctrl103 As Global.System.Web.UI.WebControls.TextBox
        __ctrl103 = Me.__BuildControlDuoAPIHostName()
        __parser.AddParsedSubObject(__ctrl103)
        
        Dim __ctrl104 As Global.System.Web.UI.LiteralControl
        __ctrl104 = Me.__BuildControl__control438()
        __parser.AddParsedSubObject(__ctrl104)
        
        Dim __ctrl105 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl105 = Me.__BuildControlDuoUsernameReadOnly()
        __parser.AddParsedSubObject(__ctrl105)
        
        Dim __ctrl106 As Global.System.Web.UI.LiteralControl
        __ctrl106 = Me.__BuildControl__control442()
        __parser.AddParsedSubObject(__ctrl106)
        
        Dim __ctrl107 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl107 = Me.__BuildControlSafeNetUsernameAutoPop()
        __parser.AddParsedSubObject(__ctrl107)
        
        Dim __ctrl108 As Global.System.Web.UI.LiteralControl
        __ctrl108 = Me.__BuildControl__control446()
        __parser.AddParsedSubObject(__ctrl108)
        
        Dim __ctrl109 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl109 = Me.__BuildControlSafeNetUsernameReadOnly()
        __parser.AddParsedSubObject(__ctrl109)
        
        Dim __ctrl110 As Global.System.Web.UI.LiteralControl
        __ctrl110 = Me.__BuildControl__control450()
        __parser.AddParsedSubObject(__ctrl110)
        
        Dim __ctrl111 As Global.System.Web.UI.WebControls.TextBox
        __ctrl111 = Me.__BuildControlTempPinCodeLength()
        __parser.AddParsedSubObject(__ctrl111)
        
        Dim __ctrl112 As Global.System.Web.UI.LiteralControl
        __ctrl112 = Me.__BuildControl__control451()
        __parser.AddParsedSubObject(__ctrl112)
        
        Dim __ctrl113 As Global.System.Web.UI.WebControls.TextBox
        __ctrl113 = Me.__BuildControlTempPinCodeExpires()
        __parser.AddParsedSubObject(__ctrl113)
        
        Dim __ctrl114 As Global.System.Web.UI.LiteralControl
        __ctrl114 = Me.__BuildControl__control452()
        __parser.AddParsedSubObject(__ctrl114)
        
        Dim __ctrl115 As Global.System.Web.UI.WebControls.TextBox
        __ctrl115 = Me.__BuildControlScramblePadMinPinLength()
        __parser.AddParsedSubObject(__ctrl115)
        
        Dim __ctrl116 As Global.System.Web.UI.LiteralControl
        __ctrl116 = Me.__BuildControl__control453()
        __parser.AddParsedSubObject(__ctrl116)
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71856, 40387, False})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control454.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control454() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "
                <!-- End of Authentication Options Tab -->

                <!-- Beginning of Branding Tab -->
                "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112243, 132, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control455.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "
                    <div style=""padding: 10px;"">
                        <br />
                        You can specify your Custom Logos and Page Titles for your site.
                        <br /><br />
                        <fieldset style=""height: 100%;"">
                        <legend class=""title"">Show Passwordstate Build Number</legend>

                           <strong>Show the Build Number at the top of the screen to:</strong>
                            <br />
                                "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112429, 524, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control457.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control457() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        
        ctrl.Value = "True"
        
        ctrl.Selected = true
        
        ctrl.Text = "All Users"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control458.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control458() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        
        ctrl.Value = "False"
        
        ctrl.Text = "Only Security Administrators"
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control456.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control456(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control457()
        __ctrl.Add(__ctrl1)
        
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control458()
        __ctrl.Add(__ctrl2)
    End Sub
    
    '''<summary>
    '''BuildControlShowBuilNoToAllUsers.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowBuilNoToAllUsers() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        
        Me.ShowBuilNoToAllUsers = ctrl
        
        ctrl.ApplyStyleSheetSkin(Me.Page)
        
        ctrl.ID = "ShowBuilNoToAllUsers"
        
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        
        Me.__BuildControl__control456(ctrl.Items)
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112953, 353, False})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control459.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control459() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "
                            <br />
                        </fieldset>
                        <br />

                        <fieldset style=""height: 100%;"">
                        <legend class=""title"">Main Page Title and Logo</legend>

                            <table style=""padding: 0px; border: 0px;"">
                                <tr>
                                    <td style=""vertical-align: top; width: 450px;"">
                                         Please specify the main Page Title and Logo for the site.<br /><br />
                                         <strong>Page Title Text:</strong> "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113306, 632, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControlPageTitle.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        
        Me.PageTitle = ctrl
        
        ctrl.ApplyStyleSheetSkin(Me.Page)
        
        ctrl.ID = "PageTitle"
        
        ctrl.MaxLength = 100
        
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113938, 87, False})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control460.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control460() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "
                                    </td>
                                    <td style=""vertical-align: top; width: 25px;"">&nbsp;</td>
                                    <td style=""vertical-align: top;"">
                                        Provide the following bottom padding for any notification labels positioned to the right of the logo.<br /><br />
                                        <strong>Label Bottom Padding:</strong> "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114025, 445, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControlHeaderColumnPadding.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHeaderColumnPadding() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        
        Me.HeaderColumnPadding = ctrl
        
        ctrl.ApplyStyleSheetSkin(Me.Page)
        
        ctrl.ID = "HeaderColumnPadding"
        
        ctrl.MaxLength = 100
        
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114470, 97, False})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control461.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control461() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "
                                    </td>
                                </tr>
                            </table>
                           
                            <br /><br />
                            "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114567, 221, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control462.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control462() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "Title Logo"
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114847, 10, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControlTitleLabel.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        
        ctrl = New Global.System.Web.UI.WebControls.Label
        
        Me.TitleLabel = ctrl
        
        ctrl.ApplyStyleSheetSkin(Me.Page)
        
        ctrl.ID = "TitleLabel"
        
        ctrl.CssClass = "title"
        
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control462()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114788, 81, False})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control463.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control463() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = " (Recommended size = 208W x 24H, and either .png .gif or .jpg format)
                            "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114869, 99, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control464.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control464() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "
                                "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115084, 34, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControlPasswordstateLogo.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlImage
        
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage
        
        Me.PasswordstateLogo = ctrl
        
        ctrl.ID = "PasswordstateLogo"
        
        ctrl.Src = ""
        
        ctrl.Alt = "Passwordstate Home Page"
        
        ctrl.Border = 0
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115118, 93, False})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control465.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control465() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "
                            "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115211, 30, True})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControlLogoBaseColorDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLogoBaseColorDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        Me.LogoBaseColorDiv = ctrl
        
        ctrl.ID = "LogoBaseColorDiv"
        
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px; border: 1px; margin-top: 5px; margin-bottom: 25px;")
        
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control464()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)
        
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlImage
        __ctrl1 = Me.__BuildControlPasswordstateLogo()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control465()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114968, 279, False})
        
        Return ctrl
    End Function
    
    '''<summary>
    '''BuildControl__control466.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control466() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        
        ctrl = New Global.System.Web.UI.LiteralControl
        
        ctrl.Text = "

                            "
        
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115247, 32, True})
        
        Return ctrl
    End Function
    
End Class
End Namespace
