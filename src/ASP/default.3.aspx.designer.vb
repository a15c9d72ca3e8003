Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadTab
        __ctrl1 = Me.__BuildControl__control51
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadTab
        __ctrl2 = Me.__BuildControl__control52
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadTab
        __ctrl3 = Me.__BuildControl__control53
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadTab
        __ctrl4 = Me.__BuildControl__control54
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadTab
        __ctrl5 = Me.__BuildControl__control55
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadTab
        __ctrl6 = Me.__BuildControl__control56
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadTab
        __ctrl7 = Me.__BuildControl__control57
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadTab
        __ctrl8 = Me.__BuildControl__control58
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.RadTab
        __ctrl9 = Me.__BuildControl__control59
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadTab
        __ctrl10 = Me.__BuildControl__control60
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadTab
        __ctrl11 = Me.__BuildControl__control61
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadTab
        __ctrl12 = Me.__BuildControl__control62
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.RadTab
        __ctrl13 = Me.__BuildControl__control63
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.RadTab
        __ctrl14 = Me.__BuildControl__control64
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.RadTab
        __ctrl15 = Me.__BuildControl__control65
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.RadTab
        __ctrl16 = Me.__BuildControl__control66
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.RadTab
        __ctrl17 = Me.__BuildControl__control67
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Telerik.Web.UI.RadTab
        __ctrl18 = Me.__BuildControl__control68
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Telerik.Web.UI.RadTab
        __ctrl19 = Me.__BuildControl__control69
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Telerik.Web.UI.RadTab
        __ctrl20 = Me.__BuildControl__control70
        __ctrl.Add(__ctrl20)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip

        Me.RadTabStrip1 = New Global.Telerik.Web.UI.RadTabStrip
        Me.RadTabStrip1.ApplyStyleSheetSkin(Me.Page)
        Me.RadTabStrip1.ID = "RadTabStrip1"
        Me.RadTabStrip1.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        Me.RadTabStrip1.SelectedIndex = 0
        Me.RadTabStrip1.MultiPageID = "RadMultiPage1"
        Me.RadTabStrip1.Skin = "Metro"
        Me.RadTabStrip1.CausesValidation = false
        Me.RadTabStrip1.Width = New System.Web.UI.WebControls.Unit(1195, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control50(Me.RadTabStrip1.Tabs)
        Me.__PageInspector_SetTraceData(Me.RadTabStrip1, Nothing, 29398, 1869, False)
        Return Me.RadTabStrip1

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf &
            "            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf &
            "            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31267, 124, True)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf &
            "                <!-- Beginning of Active Directory Options Tab -->" & vbCrLf &
            "                "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31501, 88, True)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    Please specify appropriate settings for various Active Directory synchronization options." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                     " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Passwordstate AD User Account and Security Group Membership Options</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                            Specify various settings below for how User Accounts and Security Group Memberships are synchronized with Active Directory." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>If a User Account is found within a Security Group which hasn't already been added to Passwordstate, would you like to automatically add the User Account:</strong>&nbsp;" & vbCrLf &
            "                            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31657, 923, True)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Selected = true
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control74(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __item As System.Web.UI.WebControls.ListItem
        __item = Me.__BuildControl__control75
        __ctrl.Add(__item)

        Dim __item1 As System.Web.UI.WebControls.ListItem
        __item1 = Me.__BuildControl__control76
        __ctrl.Add(__item1)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlADSyncAutoAddUsers() As System.Web.UI.WebControls.RadioButtonList

        Me.ADSyncAutoAddUsers = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.ADSyncAutoAddUsers.ApplyStyleSheetSkin(Me.Page)
        Me.ADSyncAutoAddUsers.ID = "ADSyncAutoAddUsers"
        Me.ADSyncAutoAddUsers.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control74(Me.ADSyncAutoAddUsers.Items)
        Me.__PageInspector_SetTraceData(Me.ADSyncAutoAddUsers, Nothing, 32580, 315, False)
        Return Me.ADSyncAutoAddUsers

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            " & vbCrLf &
            "                            <strong>Synchronize the enabled/disabled status of Active Directory user accounts with the user accounts in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
            "                            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32895, 271, True)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Selected = true
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control78(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __item As System.Web.UI.WebControls.ListItem
        __item = Me.__BuildControl__control79
        __ctrl.Add(__item)

        Dim __item1 As System.Web.UI.WebControls.ListItem
        __item1 = Me.__BuildControl__control80
        __ctrl.Add(__item1)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSyncADEnabledStatus() As System.Web.UI.WebControls.RadioButtonList

        Me.SyncADEnabledStatus = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.SyncADEnabledStatus.ApplyStyleSheetSkin(Me.Page)
        Me.SyncADEnabledStatus.ID = "SyncADEnabledStatus"
        Me.SyncADEnabledStatus.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control78(Me.SyncADEnabledStatus.Items)
        Me.__PageInspector_SetTraceData(Me.SyncADEnabledStatus, Nothing, 33166, 316, False)
        Return Me.SyncADEnabledStatus

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                              " & vbCrLf &
            "                            <strong>When a user's account in Active Directory is deleted, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
            "                            (Deleting a user account in Passwordstate will remove all access, and all Private Password Lists)" & vbCrLf &
            "                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 33482, 391, True)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "1"
        __ctrl.Text = "Disable Passwordstate Account"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "0"
        __ctrl.Text = "Delete Passwordstate Account"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "2"
        __ctrl.Selected = true
        __ctrl.Text = "Do Nothing"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __item As System.Web.UI.WebControls.ListItem
        __item = Me.__BuildControl__control83
        __ctrl.Add(__item)

        Dim __item1 As System.Web.UI.WebControls.ListItem
        __item1 = Me.__BuildControl__control84
        __ctrl.Add(__item1)

        Dim __item2 As System.Web.UI.WebControls.ListItem
        __item2 = Me.__BuildControl__control85
        __ctrl.Add(__item2)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSyncADDeleteStatus() As System.Web.UI.WebControls.RadioButtonList

        Me.SyncADDeleteStatus = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.SyncADDeleteStatus.ApplyStyleSheetSkin(Me.Page)
        Me.SyncADDeleteStatus.ID = "SyncADDeleteStatus"
        Me.SyncADDeleteStatus.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control82(Me.SyncADDeleteStatus.Items)
        Me.__PageInspector_SetTraceData(Me.SyncADDeleteStatus, Nothing, 33873, 455, False)
        Return Me.SyncADDeleteStatus

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf & vbCrLf &
            "                             <strong>When a user is removed from a Security Group, and that user no longer belongs to any Security Groups, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
            "                            (Deleting a user account in Passwordstate will remove all access, and all Private Password Lists)" & vbCrLf &
            "                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34328, 394, True)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "2"
        __ctrl.Text = "Disable the User's Account"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "0"
        __ctrl.Text = "Delete the User's Account"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "1"
        __ctrl.Selected = true
        __ctrl.Text = "Do Nothing"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control87(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __item As System.Web.UI.WebControls.ListItem
        __item = Me.__BuildControl__control88
        __ctrl.Add(__item)

        Dim __item1 As System.Web.UI.WebControls.ListItem
        __item1 = Me.__BuildControl__control89
        __ctrl.Add(__item1)

        Dim __item2 As System.Web.UI.WebControls.ListItem
        __item2 = Me.__BuildControl__control90
        __ctrl.Add(__item2)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlADNoSecurityGroups() As System.Web.UI.WebControls.RadioButtonList

        Me.ADNoSecurityGroups = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.ADNoSecurityGroups.ApplyStyleSheetSkin(Me.Page)
        Me.ADNoSecurityGroups.ID = "ADNoSecurityGroups"
        Me.ADNoSecurityGroups.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control87(Me.ADNoSecurityGroups.Items)
        Me.__PageInspector_SetTraceData(Me.ADNoSecurityGroups, Nothing, 34722, 421, False)
        Return Me.ADNoSecurityGroups

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf & vbCrLf &
            "                         <strong>When performing an AD Sync, synchronize the email field for the user (AD attribute is called mail):</strong>&nbsp;<br />" & vbCrLf &
            "                            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35143, 225, True)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Selected = true
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control92(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __item As System.Web.UI.WebControls.ListItem
        __item = Me.__BuildControl__control93
        __ctrl.Add(__item)

        Dim __item1 As System.Web.UI.WebControls.ListItem
        __item1 = Me.__BuildControl__control94
        __ctrl.Add(__item1)

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSyncEmailAddress() As System.Web.UI.WebControls.RadioButtonList

        Me.SyncEmailAddress = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.SyncEmailAddress.ApplyStyleSheetSkin(Me.Page)
        Me.SyncEmailAddress.ID = "SyncEmailAddress"
        Me.SyncEmailAddress.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control92(Me.SyncEmailAddress.Items)
        Me.__PageInspector_SetTraceData(Me.SyncEmailAddress, Nothing, 35368, 313, False)
        Return Me.SyncEmailAddress

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf & vbCrLf &
            "                            " & vbCrLf &
            "                            <table>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""middle"">" & vbCrLf &
            "                                        <strong>Synchronize Security Group Memberships, and User Account status at:</strong><br />" & vbCrLf &
            "                                        (You can also perform a Manual Synchronization for specific security groups on the screen Administration -> Passwordstate Administration -> Security Groups)                                        " & vbCrLf &
            "                                        <br /><br />" & vbCrLf &
            "                                        <table>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">Once a day at:</td>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 35681, 1059, True)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37006, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37112, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37218, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37324, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37430, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37536, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37642, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37748, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37854, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37960, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38066, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38172, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38278, 48, False)
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "13"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38384, 48, False)
        Return __ctrl

    End Function

End Class
End Namespace
