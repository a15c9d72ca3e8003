Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control393() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 93829
        traceData(3) = 56
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control391(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = __BuildControl__control392()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = __BuildControl__control393()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLCertType() As RadComboBox
        Dim combo As New RadComboBox()
        SAMLCertType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SAMLCertType"
        combo.Skin = "Metro"
        combo.Width = New Unit(145.0R, UnitType.Pixel)
        __BuildControl__control391(combo.Items)
        Dim traceData(4) As Object
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 93591
        traceData(3) = 384
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return combo
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control394() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 93975
        traceData(3) = 204
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLIDPTargetURL() As TextBox
        Dim textBox As New TextBox()
        SAMLIDPTargetURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLIDPTargetURL"
        textBox.MaxLength = 1000
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 94179
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control395() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 94282
        traceData(3) = 174
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLIDPIssuerURL() As TextBox
        Dim textBox As New TextBox()
        SAMLIDPIssuerURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLIDPIssuerURL"
        textBox.MaxLength = 1000
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 94456
        traceData(3) = 103
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control396() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 94559
        traceData(3) = 214
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLAudienceRestriction() As TextBox
        Dim textBox As New TextBox()
        SAMLAudienceRestriction = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLAudienceRestriction"
        textBox.MaxLength = 100
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 94773
        traceData(3) = 109
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control397() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                     <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">High Availability Site's SAML2 Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your SAML2 Provider below for your High Availability instance of Passwordstate - this is only required if you use a different URL for your High Availability site.<br /><br />" & vbCrLf & "                                                        " & vbCrLf & "                            <strong>X.509 Certificate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 94882
        traceData(3) = 843
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLCertificate() As TextBox
        Dim textBox As New TextBox()
        HASAMLCertificate = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HASAMLCertificate"
        textBox.TextMode = TextBoxMode.MultiLine
        textBox.Rows = 7
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        CType(textBox, IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 95725
        traceData(3) = 143
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control398() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Certificate Type</strong><br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 95868
        traceData(3) = 145
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control400() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 96167
        traceData(3) = 52
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control401() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 96253
        traceData(3) = 56
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control399(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = __BuildControl__control400()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = __BuildControl__control401()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLCertType() As RadComboBox
        Dim combo As New RadComboBox()
        HASAMLCertType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "HASAMLCertType"
        combo.Skin = "Metro"
        combo.Width = New Unit(145.0R, UnitType.Pixel)
        __BuildControl__control399(combo.Items)
        Dim traceData(4) As Object
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 96013
        traceData(3) = 386
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return combo
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control402() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 96399
        traceData(3) = 172
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLIDPTargetURL() As TextBox
        Dim textBox As New TextBox()
        HASAMLIDPTargetURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HASAMLIDPTargetURL"
        textBox.MaxLength = 1000
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 96571
        traceData(3) = 105
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control403() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 96676
        traceData(3) = 174
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLIDPIssuerURL() As TextBox
        Dim textBox As New TextBox()
        HASAMLIDPIssuerURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HASAMLIDPIssuerURL"
        textBox.MaxLength = 1000
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 96850
        traceData(3) = 105
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control404() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 96955
        traceData(3) = 214
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLAudienceRestriction() As TextBox
        Dim textBox As New TextBox()
        HASAMLAudienceRestriction = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HASAMLAudienceRestriction"
        textBox.MaxLength = 100
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 97169
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control405() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Mobile Client SAML2 Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your SAML2 Provider below for the Mobile Client.<br /><br />" & vbCrLf & "                                                        " & vbCrLf & "                            <strong>X.509 Certificate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 97280
        traceData(3) = 687
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLCertificate() As TextBox
        Dim textBox As New TextBox()
        MobileSAMLCertificate = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MobileSAMLCertificate"
        textBox.TextMode = TextBoxMode.MultiLine
        textBox.Rows = 7
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        CType(textBox, IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 97967
        traceData(3) = 147
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control406() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            " & vbCrLf & "                            <strong>Certificate Type</strong><br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 98114
        traceData(3) = 173
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control408() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 98445
        traceData(3) = 52
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control409() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 98531
        traceData(3) = 56
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control407(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = __BuildControl__control408()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = __BuildControl__control409()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLCertType() As RadComboBox
        Dim combo As New RadComboBox()
        MobileSAMLCertType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MobileSAMLCertType"
        combo.Skin = "Metro"
        combo.Width = New Unit(145.0R, UnitType.Pixel)
        __BuildControl__control407(combo.Items)
        Dim traceData(4) As Object
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 98287
        traceData(3) = 390
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return combo
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control410() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 98677
        traceData(3) = 172
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLIDPTargetURL() As TextBox
        Dim textBox As New TextBox()
        MobileSAMLIDPTargetURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MobileSAMLIDPTargetURL"
        textBox.MaxLength = 1000
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 98849
        traceData(3) = 109
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control411() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 98958
        traceData(3) = 174
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLIDPIssuerURL() As TextBox
        Dim textBox As New TextBox()
        MobileSAMLIDPIssuerURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MobileSAMLIDPIssuerURL"
        textBox.MaxLength = 1000
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 99132
        traceData(3) = 109
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control412() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 99241
        traceData(3) = 214
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLAudienceRestriction() As TextBox
        Dim textBox As New TextBox()
        MobileSAMLAudienceRestriction = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MobileSAMLAudienceRestriction"
        textBox.MaxLength = 100
        textBox.Width = New Unit(750.0R, UnitType.Pixel)
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 99455
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control413() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">RADIUS Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your RADIUS server below.<br /><br />" & vbCrLf & vbCrLf & "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Server IP Address of RADIUS Server:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 99570
        traceData(3) = 880
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function
End Class
End Namespace
