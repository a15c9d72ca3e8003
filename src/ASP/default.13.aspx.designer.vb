Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSServerIP() As TextBox
        Dim textBox As New TextBox()
        RADIUSServerIP = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RADIUSServerIP"
        textBox.MaxLength = 100
        textBox.Width = New Unit(400.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 100450, 100, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control414() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Server Port Number:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100550, 374, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSServerPort() As TextBox
        Dim textBox As New TextBox()
        RADIUSServerPort = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RADIUSServerPort"
        textBox.MaxLength = 100
        textBox.Width = New Unit(400.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 100924, 102, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control415() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>RADIUS Secret:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101026, 335, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSecret() As TextBox
        Dim textBox As New TextBox()
        RADIUSSecret = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RADIUSSecret"
        textBox.MaxLength = 100
        textBox.Width = New Unit(400.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 101361, 98, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control416() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Number of Retries:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101459, 339, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSRetries() As TextBox
        Dim textBox As New TextBox()
        RADIUSRetries = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RADIUSRetries"
        textBox.MaxLength = 100
        textBox.Width = New Unit(400.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 101798, 99, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control417() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Send Timeout:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101897, 334, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSendTimeout() As TextBox
        Dim textBox As New TextBox()
        RADIUSSendTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RADIUSSendTimeout"
        textBox.MaxLength = 100
        textBox.Width = New Unit(400.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 102231, 103, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control418() As LiteralControl
        Dim literal As New LiteralControl(" in seconds</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Receive Timeout:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 102334, 348, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSReceiveTimeout() As TextBox
        Dim textBox As New TextBox()
        RADIUSReceiveTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RADIUSReceiveTimeout"
        textBox.MaxLength = 100
        textBox.Width = New Unit(400.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 102682, 106, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control419() As LiteralControl
        Dim literal As New LiteralControl(" in seconds</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Time to Live (TTL):</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 102788, 351, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSTTL() As TextBox
        Dim textBox As New TextBox()
        RADIUSTTL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RADIUSTTL"
        textBox.MaxLength = 100
        textBox.Width = New Unit(400.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 103139, 95, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control420() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>   " & vbCrLf &
            "                            " & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            <strong>Make the RADIUS Username field on the login screen read only:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 103234, 329, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control421(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control422()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control423()
        items.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSUsernameReadOnly() As RadioButtonList
        Dim radioList As New RadioButtonList()
        RADIUSUsernameReadOnly = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "RADIUSUsernameReadOnly"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control421(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 103563, 307, False})
        Return radioList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As LiteralControl
        Dim literal As New LiteralControl("                    " & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                                                                " & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">AuthAnvil Two-Factor Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            <strong>Specify your AuthAnvil Web Services URL and SiteID here:</strong> (the AuthAnvil URL is generally in the format of https://yourFullyQualifiedDomain.com/AuthAnvil/sas.asmx)" & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                                <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 110px;""><strong>AuthAnvil URL</strong>:&nbsp;</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 103870, 923, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilURL() As TextBox
        Dim textBox As New TextBox()
        AuthAnvilURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "AuthAnvilURL"
        textBox.MaxLength = 100
        textBox.Width = New Unit(300.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 104793, 98, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control425() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 110px;""><strong>AuthAnvil SiteID</strong>:&nbsp;</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 104891, 233, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilSiteID() As TextBox
        Dim textBox As New TextBox()
        AuthAnvilSiteID = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "AuthAnvilSiteID"
        textBox.MaxLength = 100
        textBox.Width = New Unit(300.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 105124, 101, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control426() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            "                            <strong>Auto-populate the AuthAnvil Username field for the user:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 105225, 331, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control428() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control429() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control427(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control428()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control429()
        items.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsernameAutoPop() As RadioButtonList
        Dim radioList As New RadioButtonList()
        AuthAnvilUsernameAutoPop = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AuthAnvilUsernameAutoPop"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control427(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 105556, 325, False})
        Return radioList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control430() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            "                            <strong>Make the AuthAnvil Username field on the login screen read only:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 105881, 219, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control432() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control433() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control431(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control432()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control433()
        items.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsernameReadOnly() As RadioButtonList
        Dim radioList As New RadioButtonList()
        AuthAnvilUsernameReadOnly = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AuthAnvilUsernameReadOnly"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control431(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 106100, 326, False})
        Return radioList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control434() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                            " & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Duo Security Two-Factor Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Enter your Duo Security Authentication API settings below." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            vbCrLf &
            "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 110px;""><strong>Integration Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 106426, 733, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoIntegrationKey() As TextBox
        Dim textBox As New TextBox()
        DuoIntegrationKey = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "DuoIntegrationKey"
        textBox.MaxLength = 100
        textBox.Width = New Unit(300.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 107159, 103, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control435() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 110px;""><strong>Secret Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 107262, 233, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoSecretKey() As TextBox
        Dim textBox As New TextBox()
        DuoSecretKey = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "DuoSecretKey"
        textBox.MaxLength = 100
        textBox.Width = New Unit(300.0R, UnitType.Pixel)
        textBox.TextMode = TextBoxMode.Password
        textBox.Text = ""
        textBox.AutoCompleteType = AutoCompleteType.Disabled
        CType(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 107495, 165, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control436() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 107660, 42, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlToggleDuoSecretKeyButton() As ImageButton
        Dim button As New ImageButton()
        ToggleDuoSecretKeyButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ToggleDuoSecretKeyButton"
        button.ImageUrl = "~/images/zoomin.png"
        button.ImageAlign = ImageAlign.AbsMiddle
        button.ToolTip = "Click to toggle visibility"
        button.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 107702, 180, False})
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control437() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 110px;""><strong>API HostName</strong>&nbsp;:&nbsp;</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 107882, 273, True})
        Return literal
    End Function

End Class
End Namespace
