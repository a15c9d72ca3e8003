Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control600() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                        Please select options for Folders in Passwordstate as appropriate." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow Permissions on Folders to be managed manually (by default, permissions on nested Password Lists are propagated upwards to upper level Folders):</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144899, 434, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control602() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control603() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control601(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control602()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control603()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowManageFolderPermissions() As RadioButtonList
        Dim radioList As New RadioButtonList()
        ShowManageFolderPermissions = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ShowManageFolderPermissions"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        radioList.AutoPostBack = True
        __BuildControl__control601(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 145333, 316, False})
        Return radioList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control604() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & "                                      " & vbCrLf & "                        <strong>Enable the 'Propagate Permissions Downwards' feature for top level Folders:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 145649, 254, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control606() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control607() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control605(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control606()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control607()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowPermissionProp() As RadioButtonList
        Dim radioList As New RadioButtonList()
        AllowPermissionProp = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AllowPermissionProp"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control605(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 145903, 288, False})
        Return radioList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control608() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating nested Folders, users must have the following permissions on the parent Folder (Admin access is always allowed):</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146191, 267, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control610() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "View"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control611() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Modify"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control609(ByVal items As ListItemCollection)
        Dim viewItem As ListItem = __BuildControl__control610()
        items.Add(viewItem)
        Dim modifyItem As ListItem = __BuildControl__control611()
        items.Add(modifyItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlCreateFParentAccess() As CheckBoxList
        Dim checkList As New CheckBoxList()
        CreateFParentAccess = checkList
        checkList.ApplyStyleSheetSkin(Me)
        checkList.ID = "CreateFParentAccess"
        checkList.RepeatDirection = RepeatDirection.Horizontal
        checkList.AutoPostBack = True
        __BuildControl__control609(checkList.Items)
        Me.__PageInspector_SetTraceData(New Object() {checkList, Nothing, 146458, 306, False})
        Return checkList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control612() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <strong>Allow users who have modify rights to Password Folders to delete those Folders:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146764, 220, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control614() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control615() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control613(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control614()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control615()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlFolderModifyDelete() As RadioButtonList
        Dim radioList As New RadioButtonList()
        FolderModifyDelete = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "FolderModifyDelete"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control613(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 146984, 287, False})
        Return radioList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control616() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users who have modify rights to Password Folders to update the Folder Name, Description and Permalink fields:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147271, 256, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control618() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control619() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control617(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control618()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control619()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlFolderModifyEdit() As RadioButtonList
        Dim radioList As New RadioButtonList()
        FolderModifyEdit = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "FolderModifyEdit"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control617(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 147527, 285, False})
        Return radioList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control620() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147812, 110, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFolderOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        FolderOptionsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "FolderOptionsPage"
        Dim introLiteral As LiteralControl = __BuildControl__control600()
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        Dim manageList As RadioButtonList = __BuildControlShowManageFolderPermissions()
        parser.AddParsedSubObject(manageList)
        Dim propagateLiteral As LiteralControl = __BuildControl__control604()
        parser.AddParsedSubObject(propagateLiteral)
        Dim propagateList As RadioButtonList = __BuildControlAllowPermissionProp()
        parser.AddParsedSubObject(propagateList)
        Dim parentAccessLiteral As LiteralControl = __BuildControl__control608()
        parser.AddParsedSubObject(parentAccessLiteral)
        Dim parentAccessList As CheckBoxList = __BuildControlCreateFParentAccess()
        parser.AddParsedSubObject(parentAccessList)
        Dim deleteLiteral As LiteralControl = __BuildControl__control612()
        parser.AddParsedSubObject(deleteLiteral)
        Dim deleteList As RadioButtonList = __BuildControlFolderModifyDelete()
        parser.AddParsedSubObject(deleteList)
        Dim editLiteral As LiteralControl = __BuildControl__control616()
        parser.AddParsedSubObject(editLiteral)
        Dim editList As RadioButtonList = __BuildControlFolderModifyEdit()
        parser.AddParsedSubObject(editList)
        Dim closingLiteral As LiteralControl = __BuildControl__control620()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 144840, 3104, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control621() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Folder Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of High Availability Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147944, 141, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control622() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify how often the High Availability instance of Passwordstate should check for new or updated Images and Logos:" & vbCrLf & "                        <br /><br />" & vbCrLf & "                        Check every (mins) <span class=""requiredField"">*</span>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 148147, 375, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHACheckForImages() As TextBox
        Dim textBox As New TextBox()
        HACheckForImages = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HACheckForImages"
        textBox.MaxLength = 4
        textBox.Width = New Unit(30.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 148522, 91, False})
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control623() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <strong>When a user accesses the High Availability instance of Passwordstate, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 148613, 287, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control625() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149084, 115, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control626() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "System Settings"
        item.ImageUrl = "~/images/black-system-settings-16.png"
        item.Value = "SS"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 149233, 110, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control624(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim allAdminsItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control625()
        items.Add(allAdminsItem)
        Dim systemSettingsItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control626()
        items.Add(systemSettingsItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSendHAAccessEmail() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        SendHAAccessEmail = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "SendHAAccessEmail"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(225.0R, UnitType.Pixel)
        Dim attributes As IAttributeAccessor = comboBox
        attributes.SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control624(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 148900, 529, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control627() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149429, 90, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHighAvailabilityPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        HighAvailabilityPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "HighAvailabilityPage"
        Dim introLiteral As LiteralControl = __BuildControl__control622()
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        Dim checkIntervalBox As TextBox = __BuildControlHACheckForImages()
        parser.AddParsedSubObject(checkIntervalBox)
        Dim alertLiteral As LiteralControl = __BuildControl__control623()
        parser.AddParsedSubObject(alertLiteral)
        Dim alertComboBox As Global.Telerik.Web.UI.RadComboBox = __BuildControlSendHAAccessEmail()
        parser.AddParsedSubObject(alertComboBox)
        Dim closingLiteral As LiteralControl = __BuildControl__control627()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 148085, 1456, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control628() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of High Availability Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Hosts Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149541, 140, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control629() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please specify settings for Hosts below as appropriate." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">New Host Record Default Settings</legend>" & vbCrLf & vbCrLf & "                            <strong>When adding new Host records into Passwordstate, use the following as the Default Virtual Machine Type:</strong><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149732, 566, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control631() As ListItem
        Dim item As New ListItem()
        item.Value = "Amazon"
        item.Text = "Amazon"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control632() As ListItem
        Dim item As New ListItem()
        item.Value = "Azure"
        item.Text = "Azure"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control633() As ListItem
        Dim item As New ListItem()
        item.Value = "Google"
        item.Text = "Google Cloud"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control634() As ListItem
        Dim item As New ListItem()
        item.Value = "HyperV"
        item.Text = "HyperV"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As ListItem
        Dim item As New ListItem()
        item.Value = "VirtualBox"
        item.Text = "VirtualBox"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control636() As ListItem
        Dim item As New ListItem()
        item.Value = "VMware"
        item.Text = "VMware"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control637() As ListItem
        Dim item As New ListItem()
        item.Value = "Xen"
        item.Text = "Xen"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control630(ByVal items As ListItemCollection)
        Dim amazonItem As ListItem = __BuildControl__control631()
        items.Add(amazonItem)
        Dim azureItem As ListItem = __BuildControl__control632()
        items.Add(azureItem)
        Dim googleItem As ListItem = __BuildControl__control633()
        items.Add(googleItem)
        Dim hyperVItem As ListItem = __BuildControl__control634()
        items.Add(hyperVItem)
        Dim virtualBoxItem As ListItem = __BuildControl__control635()
        items.Add(virtualBoxItem)
        Dim vmwareItem As ListItem = __BuildControl__control636()
        items.Add(vmwareItem)
        Dim xenItem As ListItem = __BuildControl__control637()
        items.Add(xenItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlVirtualMachineType() As RadioButtonList
        Dim radioList As New RadioButtonList()
        VirtualMachineType = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "VirtualMachineType"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        radioList.CausesValidation = False
        __BuildControl__control630(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 150298, 760, False})
        Return radioList
    End Function
End Class
End Namespace
