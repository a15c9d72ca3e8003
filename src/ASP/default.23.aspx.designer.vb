Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As RadPageView
        Dim pageView As New RadPageView()
        MiscellaneousPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "MiscellaneousPage"
        Dim literal657 As LiteralControl = __BuildControl__control657()
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(literal657)
        Dim localeControl As RadComboBox = __BuildControlLocaleComboBox()
        parser.AddParsedSubObject(localeControl)
        Dim literal658 As LiteralControl = __BuildControl__control658()
        parser.AddParsedSubObject(literal658)
        Dim inactivityTimeoutControl As TextBox = __BuildControlInactivityTimeout()
        parser.AddParsedSubObject(inactivityTimeoutControl)
        Dim literal659 As LiteralControl = __BuildControl__control659()
        parser.AddParsedSubObject(literal659)
        Dim siteUrlControl As TextBox = __BuildControlSiteURL()
        parser.AddParsedSubObject(siteUrlControl)
        Dim literal660 As LiteralControl = __BuildControl__control660()
        parser.AddParsedSubObject(literal660)
        Dim forceSslControl As RadioButtonList = __BuildControlForceSSL()
        parser.AddParsedSubObject(forceSslControl)
        Dim literal664 As LiteralControl = __BuildControl__control664()
        parser.AddParsedSubObject(literal664)
        Dim recentActivityControl As CheckBoxList = __BuildControlShowRecentActivityGridTo()
        parser.AddParsedSubObject(recentActivityControl)
        Dim literal671 As LiteralControl = __BuildControl__control671()
        parser.AddParsedSubObject(literal671)
        Dim nodeAnimationControl As TextBox = __BuildControlNodeAnimationCount()
        parser.AddParsedSubObject(nodeAnimationControl)
        Dim literal672 As LiteralControl = __BuildControl__control672()
        parser.AddParsedSubObject(literal672)
        Dim complianceRetriesControl As TextBox = __BuildControlPasswordGenComplianceRetries()
        parser.AddParsedSubObject(complianceRetriesControl)
        Dim literal673 As LiteralControl = __BuildControl__control673()
        parser.AddParsedSubObject(literal673)
        Dim maxReportSizeControl As RadComboBox = __BuildControlMaxReportSize()
        parser.AddParsedSubObject(maxReportSizeControl)
        Dim literal687 As LiteralControl = __BuildControl__control687()
        parser.AddParsedSubObject(literal687)
        Dim image1Control As System.Web.UI.WebControls.Image = __BuildControlImage1()
        parser.AddParsedSubObject(image1Control)
        Dim literal688 As LiteralControl = __BuildControl__control688()
        parser.AddParsedSubObject(literal688)
        Dim regExMatchingControl As RadioButtonList = __BuildControlUseRegExMatchingBadPasswords()
        parser.AddParsedSubObject(regExMatchingControl)
        Dim literal692 As LiteralControl = __BuildControl__control692()
        parser.AddParsedSubObject(literal692)
        Dim sortNavTreeControl As RadioButtonList = __BuildControlSortNavTree()
        parser.AddParsedSubObject(sortNavTreeControl)
        Dim literal696 As LiteralControl = __BuildControl__control696()
        parser.AddParsedSubObject(literal696)
        Dim urlIconControl As RadioButtonList = __BuildControlShowIconForURLFields()
        parser.AddParsedSubObject(urlIconControl)
        Dim literal700 As LiteralControl = __BuildControl__control700()
        parser.AddParsedSubObject(literal700)
        Dim allowDocumentsControl As RadioButtonList = __BuildControlAllowDocuments()
        parser.AddParsedSubObject(allowDocumentsControl)
        Dim literal704 As LiteralControl = __BuildControl__control704()
        parser.AddParsedSubObject(literal704)
        Dim hidePrivPasswordsControl As RadioButtonList = __BuildControlHidePrivAccountPasswords()
        parser.AddParsedSubObject(hidePrivPasswordsControl)
        Dim literal708 As LiteralControl = __BuildControl__control708()
        parser.AddParsedSubObject(literal708)
        Dim restrictPrivPermsControl As RadioButtonList = __BuildControlRestrictPrivAccountPerms()
        parser.AddParsedSubObject(restrictPrivPermsControl)
        Dim literal712 As LiteralControl = __BuildControl__control712()
        parser.AddParsedSubObject(literal712)
        Dim purgeHistoryControl As TextBox = __BuildControlPurgeDiscoveryHistory()
        parser.AddParsedSubObject(purgeHistoryControl)
        Dim literal713 As LiteralControl = __BuildControl__control713()
        parser.AddParsedSubObject(literal713)
        Dim maxDocumentSizeControl As RadComboBox = __BuildControlMaxDocumentSize()
        parser.AddParsedSubObject(maxDocumentSizeControl)
        Dim literal724 As LiteralControl = __BuildControl__control724()
        parser.AddParsedSubObject(literal724)
        Dim documentTypesControl As TextBox = __BuildControlAllowedDocumentTypes()
        parser.AddParsedSubObject(documentTypesControl)
        Dim literal725 As LiteralControl = __BuildControl__control725()
        parser.AddParsedSubObject(literal725)
        Dim guidedTourControl As RadioButtonList = __BuildControlDisableGuidedTour()
        parser.AddParsedSubObject(guidedTourControl)
        Dim literal729 As LiteralControl = __BuildControl__control729()
        parser.AddParsedSubObject(literal729)
        Dim hideEmailsControl As RadioButtonList = __BuildControlHideEmailsInPermalinks()
        parser.AddParsedSubObject(hideEmailsControl)
        Dim literal733 As LiteralControl = __BuildControl__control733()
        parser.AddParsedSubObject(literal733)
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 155312, 11539, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control734() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 166851, 152, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control735() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    Please specify appropriate settings for Mobile Access to Passwordstate." & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                                       " & vbCrLf & "                    <strong>Allow Mobile clients to access Passwordstate:</strong>&nbsp;(Permissions needs to be set at the Password List level if this option is enabled)" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 167061, 446, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control737() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control738() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control736(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control737()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control738()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessEnabled() As RadioButtonList
        Dim list As New RadioButtonList()
        MobileAccessEnabled = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "MobileAccessEnabled"
        list.RepeatDirection = RepeatDirection.Horizontal
        DirectCast(list, IAttributeAccessor).SetAttribute("onclick", "mobileAccessClicked();")
        __BuildControl__control736(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 167507, 309, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control739() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When adding new permissions to Password Lists, enabled Mobile Access by default:</strong>&nbsp;(Permissions can also be changed in bulk on the page Administration -> Passwordstate Administration -> Password Lists)<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 167816, 313, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control741() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control742() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control740(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control741()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control742()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPermissionsDefault() As RadioButtonList
        Dim list As New RadioButtonList()
        MobileAccessPermissionsDefault = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "MobileAccessPermissionsDefault"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control740(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 168129, 287, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control743() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Use the following authentication method for the Mobile Client:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 168416, 167, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control745() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Mobile Pin Number"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 168810, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control746() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Active Directory Authentication"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 168902, 76, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control747() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Forms Account Authentication"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169008, 74, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control748() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169112, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control749() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169211, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control750() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169310, 65, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control751() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Authentication"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169405, 63, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control752() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169498, 67, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control753() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169595, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control754() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169687, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control755() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SecurID Authentication"
        item.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169783, 67, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control756() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "YubiKey Authentication"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169880, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control757() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Mobile Pin Number"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 169978, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control758() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Email Temporary Pin Code"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170078, 77, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control759() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and AuthAnvil Authentication"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170185, 77, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control760() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Google Authenticator"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170292, 73, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control761() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Duo Authentication"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170395, 71, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control762() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and SafeNet Authentication"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170496, 75, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control763() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and One-Time Password"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170601, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control764() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and RADIUS Authentication"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170701, 74, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control765() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and SecurID Authentication"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170805, 75, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control766() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and YubiKey Authentication"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 170910, 75, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control767() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 171015, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control660() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Force the use of an SSL Certificate (HTTPS) - the Web Tier will redirect to HTTPS, and the API will return a 403 Forbidden message if HTTPS is not used - your HTTPS binding in IIS must be on Port 443 for this feature to work:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 156614, 330, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control662() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control663() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control661(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control662())
        items.Add(__BuildControl__control663())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlForceSSL() As RadioButtonList
        Dim list As New RadioButtonList()
        ForceSSL = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ForceSSL"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control661(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 156944, 265, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control664() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>Show Auditing data in the Recent Activity Grid to users with the following permissions:</strong>&nbsp;" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157209, 186, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control666() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "List Administrator"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control667() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Modify"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control668() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "View"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control669() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Guest"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control670() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Security Administrator"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control665(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control666())
        items.Add(__BuildControl__control667())
        items.Add(__BuildControl__control668())
        items.Add(__BuildControl__control669())
        items.Add(__BuildControl__control670())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowRecentActivityGridTo() As CheckBoxList
        Dim list As New CheckBoxList()
        ShowRecentActivityGridTo = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ShowRecentActivityGridTo"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control665(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 157395, 528, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control671() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>When expanding/collapsing nodes in the Passwords Navigation Tree, show a loading animation icon when the count of nodes in the tree is greater than :</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157923, 254, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNodeAnimationCount() As TextBox
        Dim box As New TextBox()
        NodeAnimationCount = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "NodeAnimationCount"
        box.MaxLength = 100
        box.Width = New Unit(130.0R, UnitType.Pixel)
        box.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 158177, 105, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control672() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When generating a password based on a Password Generator Policy, perform the following number of retries to ensure the password meets the strength of the selected Password Strength Policy:</strong>&nbsp;(the last password generated will be used if the retry count below is reached)<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158282, 420, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGenComplianceRetries() As TextBox
        Dim box As New TextBox()
        PasswordGenComplianceRetries = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordGenComplianceRetries"
        box.MaxLength = 100
        box.Width = New Unit(130.0R, UnitType.Pixel)
        box.Text = "50"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 158702, 116, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control673() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Limit the size of scheduled HTML email reports to (large HTML reports can cause performance issues when viewing, and CSV attached reports are recommended instead):</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158818, 311, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control675() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "256 KB"
        item.Value = "256"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159322, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control676() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "512 KB"
        item.Value = "512"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159420, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control677() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "768 KB"
        item.Value = "768"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159518, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control678() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "1.0 MB"
        item.Value = "1024"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159616, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control679() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "1.5 MB"
        item.Value = "1536"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159715, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control680() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "2.0 MB"
        item.Value = "2048"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159814, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control681() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "2.5 MB"
        item.Value = "2560"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159913, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control682() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "3.0 MB"
        item.Value = "3072"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160012, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control683() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "3.5 MB"
        item.Value = "3548"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160111, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control684() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4.0 MB"
        item.Value = "4096"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160210, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control685() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4.5 MB"
        item.Value = "4608"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160309, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control686() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5.0 MB"
        item.Value = "5120"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160408, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control674(ByVal items As RadComboBoxItemCollection)
        items.Add(__BuildControl__control675())
        items.Add(__BuildControl__control676())
        items.Add(__BuildControl__control677())
        items.Add(__BuildControl__control678())
        items.Add(__BuildControl__control679())
        items.Add(__BuildControl__control680())
        items.Add(__BuildControl__control681())
        items.Add(__BuildControl__control682())
        items.Add(__BuildControl__control683())
        items.Add(__BuildControl__control684())
        items.Add(__BuildControl__control685())
        items.Add(__BuildControl__control686())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMaxReportSize() As RadComboBox
        Dim combo As New RadComboBox()
        MaxReportSize = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MaxReportSize"
        combo.Skin = "Metro"
        combo.Width = New Unit(225.0R, UnitType.Pixel)
        DirectCast(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control674(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 159129, 1444, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control687() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />                                          " & vbCrLf & vbCrLf & "                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 160573, 179, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        Image1 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image1"
        image.ImageUrl = "~/images/comment.png"
        image.ImageAlign = ImageAlign.AbsMiddle
        image.ToolTip = "For example, Password01 would be a bad password as the word 'password' is deemed to be bad"
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 160752, 196, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control688() As LiteralControl
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 160948, 28, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control690() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control691() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control689(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control690())
        items.Add(__BuildControl__control691())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUseRegExMatchingBadPasswords() As RadioButtonList
        Dim list As New RadioButtonList()
        UseRegExMatchingBadPasswords = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "UseRegExMatchingBadPasswords"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control689(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 160976, 285, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control692() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>In the Passwords Navigation Tree, sort alphabetically by:</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161261, 168, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control694() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Folders first, then Password Lists"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control695() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Regardless of Folder/Password List node type"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control693(ByVal items As ListItemCollection)
        items.Add(__BuildControl__control694())
        items.Add(__BuildControl__control695())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSortNavTree() As RadioButtonList
        Dim list As New RadioButtonList()
        SortNavTree = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SortNavTree"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control693(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 161429, 341, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control696() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                                                                           " & vbCrLf & "                    <strong>When displaying URL columns in grids, display the URL value as a:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161770, 245, True})
        Return literal
    End Function

End Class
End Namespace
