Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoListAdminAccess() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        AutoListAdminAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoListAdminAccess"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control1047(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 212343, 684, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1051() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>When a Password List is deleted, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213027, 224, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1053() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "All Security Administrators"
        ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213442, 115, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1054() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Lists"
        ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        ctrl.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213591, 108, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1052(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1053()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1054()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDeletedPasswordListAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        DeletedPasswordListAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DeletedPasswordListAlert"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control1052(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213251, 534, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1055() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213785, 88, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        PasswordListOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordListOptionsPage"
        Dim literal788 As Global.System.Web.UI.LiteralControl = __BuildControl__control788()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal788)
        Dim exportPrivateListsControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlExportPrivatePasswordLists()
        parser.AddParsedSubObject(exportPrivateListsControl)
        Dim literal792 As Global.System.Web.UI.LiteralControl = __BuildControl__control792()
        parser.AddParsedSubObject(literal792)
        Dim exportSharedListsControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlExportSharedPasswordLists()
        parser.AddParsedSubObject(exportSharedListsControl)
        Dim literal796 As Global.System.Web.UI.LiteralControl = __BuildControl__control796()
        parser.AddParsedSubObject(literal796)
        Dim codePageControl As Global.Telerik.Web.UI.RadComboBox = __BuildControlCodePage()
        parser.AddParsedSubObject(codePageControl)
        Dim literal940 As Global.System.Web.UI.LiteralControl = __BuildControl__control940()
        parser.AddParsedSubObject(literal940)
        Dim createParentAccessControl As Global.System.Web.UI.WebControls.CheckBoxList = __BuildControlCreatePLParentAccess()
        parser.AddParsedSubObject(createParentAccessControl)
        Dim literal944 As Global.System.Web.UI.LiteralControl = __BuildControl__control944()
        parser.AddParsedSubObject(literal944)
        Dim modifyPermissionControl As Global.System.Web.UI.WebControls.CheckBoxList = __BuildControlModifyPermission()
        parser.AddParsedSubObject(modifyPermissionControl)
        Dim literal949 As Global.System.Web.UI.LiteralControl = __BuildControl__control949()
        parser.AddParsedSubObject(literal949)
        Dim modifyDeleteControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlPLModifyDelete()
        parser.AddParsedSubObject(modifyDeleteControl)
        Dim literal953 As Global.System.Web.UI.LiteralControl = __BuildControl__control953()
        parser.AddParsedSubObject(literal953)
        Dim emptyRecycleAdminControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlEmptyRecycleAdmin()
        parser.AddParsedSubObject(emptyRecycleAdminControl)
        Dim literal957 As Global.System.Web.UI.LiteralControl = __BuildControl__control957()
        parser.AddParsedSubObject(literal957)
        Dim preventSecAdminControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlPreventSecAdminPLPermissions()
        parser.AddParsedSubObject(preventSecAdminControl)
        Dim literal961 As Global.System.Web.UI.LiteralControl = __BuildControl__control961()
        parser.AddParsedSubObject(literal961)
        Dim addCreatorControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAddCreatorToTemplatePermissions()
        parser.AddParsedSubObject(addCreatorControl)
        Dim literal965 As Global.System.Web.UI.LiteralControl = __BuildControl__control965()
        parser.AddParsedSubObject(literal965)
        Dim hideInbuiltTemplatesControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlHideInbuiltTemplates()
        parser.AddParsedSubObject(hideInbuiltTemplatesControl)
        Dim literal969 As Global.System.Web.UI.LiteralControl = __BuildControl__control969()
        parser.AddParsedSubObject(literal969)
        Dim copyTemplateFieldsControl As Global.System.Web.UI.WebControls.CheckBoxList = __BuildControlCopyTemplateFields()
        parser.AddParsedSubObject(copyTemplateFieldsControl)
        Dim literal973 As Global.System.Web.UI.LiteralControl = __BuildControl__control973()
        parser.AddParsedSubObject(literal973)
        Dim showAllTemplatesControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlShowAllTemplates()
        parser.AddParsedSubObject(showAllTemplatesControl)
        Dim literal977 As Global.System.Web.UI.LiteralControl = __BuildControl__control977()
        parser.AddParsedSubObject(literal977)
        Dim allowImageChangeControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAllowImageChangeLinkingTemplate()
        parser.AddParsedSubObject(allowImageChangeControl)
        Dim literal981 As Global.System.Web.UI.LiteralControl = __BuildControl__control981()
        parser.AddParsedSubObject(literal981)
        Dim overrideSharedControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlOverrideNewSharedPasswordListSettings()
        parser.AddParsedSubObject(overrideSharedControl)
        Dim literal985 As Global.System.Web.UI.LiteralControl = __BuildControl__control985()
        parser.AddParsedSubObject(literal985)
        Dim overridePrivateControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlOverrideNewPrivatePasswordListSettings()
        parser.AddParsedSubObject(overridePrivateControl)
        Dim literal989 As Global.System.Web.UI.LiteralControl = __BuildControl__control989()
        parser.AddParsedSubObject(literal989)
        Dim autoSelectLinkControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAutoSelectLinkTemplate()
        parser.AddParsedSubObject(autoSelectLinkControl)
        Dim literal993 As Global.System.Web.UI.LiteralControl = __BuildControl__control993()
        parser.AddParsedSubObject(literal993)
        Dim allowUnlinkingControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAllowUnlinkingTemplate()
        parser.AddParsedSubObject(allowUnlinkingControl)
        Dim literal997 As Global.System.Web.UI.LiteralControl = __BuildControl__control997()
        parser.AddParsedSubObject(literal997)
        Dim image8Control As Global.System.Web.UI.WebControls.Image = __BuildControlImage8()
        parser.AddParsedSubObject(image8Control)
        Dim literal998 As Global.System.Web.UI.LiteralControl = __BuildControl__control998()
        parser.AddParsedSubObject(literal998)
        Dim copyMoveViewAccessControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlCopyMoveForViewAccess()
        parser.AddParsedSubObject(copyMoveViewAccessControl)
        Dim literal1002 As Global.System.Web.UI.LiteralControl = __BuildControl__control1002()
        parser.AddParsedSubObject(literal1002)
        Dim copyMoveAllListsControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlCopyMoveViewAllLists()
        parser.AddParsedSubObject(copyMoveAllListsControl)
        Dim literal1006 As Global.System.Web.UI.LiteralControl = __BuildControl__control1006()
        parser.AddParsedSubObject(literal1006)
        Dim image4Control As Global.System.Web.UI.WebControls.Image = __BuildControlImage4()
        parser.AddParsedSubObject(image4Control)
        Dim literal1007 As Global.System.Web.UI.LiteralControl = __BuildControl__control1007()
        parser.AddParsedSubObject(literal1007)
        Dim restrictUserSearchControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlRestrictUserSearchToCommonGroups()
        parser.AddParsedSubObject(restrictUserSearchControl)
        Dim literal1011 As Global.System.Web.UI.LiteralControl = __BuildControl__control1011()
        parser.AddParsedSubObject(literal1011)
        Dim addPrivateListControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAddPrivatePasswordList()
        parser.AddParsedSubObject(addPrivateListControl)
        Dim literal1015 As Global.System.Web.UI.LiteralControl = __BuildControl__control1015()
        parser.AddParsedSubObject(literal1015)
        Dim privateListTitleControl As Global.System.Web.UI.WebControls.TextBox = __BuildControlPrivatePasswordListTitle()
        parser.AddParsedSubObject(privateListTitleControl)
        Dim literal1016 As Global.System.Web.UI.LiteralControl = __BuildControl__control1016()
        parser.AddParsedSubObject(literal1016)
        Dim addSharedListControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAddSharedPasswordList()
        parser.AddParsedSubObject(addSharedListControl)
        Dim literal1020 As Global.System.Web.UI.LiteralControl = __BuildControl__control1020()
        parser.AddParsedSubObject(literal1020)
        Dim sharedListTitleControl As Global.System.Web.UI.WebControls.TextBox = __BuildControlSharedPasswordListTitle()
        parser.AddParsedSubObject(sharedListTitleControl)
        Dim literal1021 As Global.System.Web.UI.LiteralControl = __BuildControl__control1021()
        parser.AddParsedSubObject(literal1021)
        Dim showAccountTypeControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlShowAccountTypeLabel()
        parser.AddParsedSubObject(showAccountTypeControl)
        Dim literal1025 As Global.System.Web.UI.LiteralControl = __BuildControl__control1025()
        parser.AddParsedSubObject(literal1025)
        Dim hideLastUpdatedControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlHideLastUpdatedColumn()
        parser.AddParsedSubObject(hideLastUpdatedControl)
        Dim literal1029 As Global.System.Web.UI.LiteralControl = __BuildControl__control1029()
        parser.AddParsedSubObject(literal1029)
        Dim newListPermissionsControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlNewPasswordListPermissions()
        parser.AddParsedSubObject(newListPermissionsControl)
        Dim literal1034 As Global.System.Web.UI.LiteralControl = __BuildControl__control1034()
        parser.AddParsedSubObject(literal1034)
        Dim nestedListsControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlNestedPasswordLists()
        parser.AddParsedSubObject(nestedListsControl)
        Dim literal1038 As Global.System.Web.UI.LiteralControl = __BuildControl__control1038()
        parser.AddParsedSubObject(literal1038)
        Dim allowMultipleControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAllowMultiplePermissions()
        parser.AddParsedSubObject(allowMultipleControl)
        Dim literal1042 As Global.System.Web.UI.LiteralControl = __BuildControl__control1042()
        parser.AddParsedSubObject(literal1042)
        Dim allowViewPermissionsControl As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAllowViewPasswordListPermissions()
        parser.AddParsedSubObject(allowViewPermissionsControl)
        Dim literal1046 As Global.System.Web.UI.LiteralControl = __BuildControl__control1046()
        parser.AddParsedSubObject(literal1046)
        Dim autoListAdminControl As Global.Telerik.Web.UI.RadComboBox = __BuildControlAutoListAdminAccess()
        parser.AddParsedSubObject(autoListAdminControl)
        Dim literal1051 As Global.System.Web.UI.LiteralControl = __BuildControl__control1051()
        parser.AddParsedSubObject(literal1051)
        Dim deletedListAlertControl As Global.Telerik.Web.UI.RadComboBox = __BuildControlDeletedPasswordListAlert()
        parser.AddParsedSubObject(deletedListAlertControl)
        Dim literal1055 As Global.System.Web.UI.LiteralControl = __BuildControl__control1055()
        parser.AddParsedSubObject(literal1055)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174118, 39777, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1056() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213895, 139, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1057() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for Password records in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Synchronize the 'Deleted' status of Linked Password records across all affected Password Lists:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 214095, 346, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image()
        Image7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image7"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "This includes deleting and restoring password records, but excludes the option to unlink them. Deleting an entire Password List will not delete linked Passwords in other Password Lists as well."
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 214441, 299, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1058() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 214740, 32, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1060() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Selected = True
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1061() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1059(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1060()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1061()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncLinkedPasswordDeleteStatus() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        SyncLinkedPasswordDeleteStatus = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyncLinkedPasswordDeleteStatus"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1059(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 214772, 316, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1062() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "      " & vbCrLf & "                        <strong>Enable the ‘View & Compare History of Changes’ menu option for Password records for users who have the following permissions to the Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 215088, 269, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1064() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "1"
        ctrl.Text = "View Access"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1065() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "5"
        ctrl.Text = "Modify Access"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1066() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "10"
        ctrl.Text = "Administrator Access"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1063(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1064()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1065()
        __ctrl.Add(item2)
        Dim item3 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1066()
        __ctrl.Add(item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlEnableCompareScreen() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBoxList()
        EnableCompareScreen = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableCompareScreen"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControl__control1063(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 215357, 404, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1067() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On the ‘View & Compare History of Changes’ screen for Password records:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 215761, 188, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1069() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "1"
        ctrl.Text = "Show the value of the password fields"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1070() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "2"
        ctrl.Text = "Mask the value of the password fields"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1071() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "3"
        ctrl.Text = "Hide the password fields altogether"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1068(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1069()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1070()
        __ctrl.Add(item2)
        Dim item3 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1071()
        __ctrl.Add(item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlCompareScreenPasswordVisibility() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        CompareScreenPasswordVisibility = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CompareScreenPasswordVisibility"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1068(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 215949, 466, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1072() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Show the menu 'Copy or Email Password Permalink' in the Actions menu for Password records:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 216415, 207, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1074() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1075() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1073(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1074()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1075()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowEmailPermalinks() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        ShowEmailPermalinks = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowEmailPermalinks"
        ctrl.AutoPostBack = True
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1073(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 216622, 308, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1076() As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>Prevent users from using their 'Personal' Password Generator Policy settings:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 216930, 189, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1078() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control796() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 175341, 212, True})
        Return literal
    End Function

End Class
End Namespace
