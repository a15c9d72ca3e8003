Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control797(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = Me.__BuildControl__control798()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = Me.__BuildControl__control799()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = Me.__BuildControl__control800()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = Me.__BuildControl__control801()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = Me.__BuildControl__control802()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = Me.__BuildControl__control803()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = Me.__BuildControl__control804()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = Me.__BuildControl__control805()
        __ctrl.Add(item8)
        Dim item9 As RadComboBoxItem = Me.__BuildControl__control806()
        __ctrl.Add(item9)
        Dim item10 As RadComboBoxItem = Me.__BuildControl__control807()
        __ctrl.Add(item10)
        Dim item11 As RadComboBoxItem = Me.__BuildControl__control808()
        __ctrl.Add(item11)
        Dim item12 As RadComboBoxItem = Me.__BuildControl__control809()
        __ctrl.Add(item12)
        Dim item13 As RadComboBoxItem = Me.__BuildControl__control810()
        __ctrl.Add(item13)
        Dim item14 As RadComboBoxItem = Me.__BuildControl__control811()
        __ctrl.Add(item14)
        Dim item15 As RadComboBoxItem = Me.__BuildControl__control812()
        __ctrl.Add(item15)
        Dim item16 As RadComboBoxItem = Me.__BuildControl__control813()
        __ctrl.Add(item16)
        Dim item17 As RadComboBoxItem = Me.__BuildControl__control814()
        __ctrl.Add(item17)
        Dim item18 As RadComboBoxItem = Me.__BuildControl__control815()
        __ctrl.Add(item18)
        Dim item19 As RadComboBoxItem = Me.__BuildControl__control816()
        __ctrl.Add(item19)
        Dim item20 As RadComboBoxItem = Me.__BuildControl__control817()
        __ctrl.Add(item20)
        Dim item21 As RadComboBoxItem = Me.__BuildControl__control818()
        __ctrl.Add(item21)
        Dim item22 As RadComboBoxItem = Me.__BuildControl__control819()
        __ctrl.Add(item22)
        Dim item23 As RadComboBoxItem = Me.__BuildControl__control820()
        __ctrl.Add(item23)
        Dim item24 As RadComboBoxItem = Me.__BuildControl__control821()
        __ctrl.Add(item24)
        Dim item25 As RadComboBoxItem = Me.__BuildControl__control822()
        __ctrl.Add(item25)
        Dim item26 As RadComboBoxItem = Me.__BuildControl__control823()
        __ctrl.Add(item26)
        Dim item27 As RadComboBoxItem = Me.__BuildControl__control824()
        __ctrl.Add(item27)
        Dim item28 As RadComboBoxItem = Me.__BuildControl__control825()
        __ctrl.Add(item28)
        Dim item29 As RadComboBoxItem = Me.__BuildControl__control826()
        __ctrl.Add(item29)
        Dim item30 As RadComboBoxItem = Me.__BuildControl__control827()
        __ctrl.Add(item30)
        Dim item31 As RadComboBoxItem = Me.__BuildControl__control828()
        __ctrl.Add(item31)
        Dim item32 As RadComboBoxItem = Me.__BuildControl__control829()
        __ctrl.Add(item32)
        Dim item33 As RadComboBoxItem = Me.__BuildControl__control830()
        __ctrl.Add(item33)
        Dim item34 As RadComboBoxItem = Me.__BuildControl__control831()
        __ctrl.Add(item34)
        Dim item35 As RadComboBoxItem = Me.__BuildControl__control832()
        __ctrl.Add(item35)
        Dim item36 As RadComboBoxItem = Me.__BuildControl__control833()
        __ctrl.Add(item36)
        Dim item37 As RadComboBoxItem = Me.__BuildControl__control834()
        __ctrl.Add(item37)
        Dim item38 As RadComboBoxItem = Me.__BuildControl__control835()
        __ctrl.Add(item38)
        Dim item39 As RadComboBoxItem = Me.__BuildControl__control836()
        __ctrl.Add(item39)
        Dim item40 As RadComboBoxItem = Me.__BuildControl__control837()
        __ctrl.Add(item40)
        Dim item41 As RadComboBoxItem = Me.__BuildControl__control838()
        __ctrl.Add(item41)
        Dim item42 As RadComboBoxItem = Me.__BuildControl__control839()
        __ctrl.Add(item42)
        Dim item43 As RadComboBoxItem = Me.__BuildControl__control840()
        __ctrl.Add(item43)
        Dim item44 As RadComboBoxItem = Me.__BuildControl__control841()
        __ctrl.Add(item44)
        Dim item45 As RadComboBoxItem = Me.__BuildControl__control842()
        __ctrl.Add(item45)
        Dim item46 As RadComboBoxItem = Me.__BuildControl__control843()
        __ctrl.Add(item46)
        Dim item47 As RadComboBoxItem = Me.__BuildControl__control844()
        __ctrl.Add(item47)
        Dim item48 As RadComboBoxItem = Me.__BuildControl__control845()
        __ctrl.Add(item48)
        Dim item49 As RadComboBoxItem = Me.__BuildControl__control846()
        __ctrl.Add(item49)
        Dim item50 As RadComboBoxItem = Me.__BuildControl__control847()
        __ctrl.Add(item50)
        Dim item51 As RadComboBoxItem = Me.__BuildControl__control848()
        __ctrl.Add(item51)
        Dim item52 As RadComboBoxItem = Me.__BuildControl__control849()
        __ctrl.Add(item52)
        Dim item53 As RadComboBoxItem = Me.__BuildControl__control850()
        __ctrl.Add(item53)
        Dim item54 As RadComboBoxItem = Me.__BuildControl__control851()
        __ctrl.Add(item54)
        Dim item55 As RadComboBoxItem = Me.__BuildControl__control852()
        __ctrl.Add(item55)
        Dim item56 As RadComboBoxItem = Me.__BuildControl__control853()
        __ctrl.Add(item56)
        Dim item57 As RadComboBoxItem = Me.__BuildControl__control854()
        __ctrl.Add(item57)
        Dim item58 As RadComboBoxItem = Me.__BuildControl__control855()
        __ctrl.Add(item58)
        Dim item59 As RadComboBoxItem = Me.__BuildControl__control856()
        __ctrl.Add(item59)
        Dim item60 As RadComboBoxItem = Me.__BuildControl__control857()
        __ctrl.Add(item60)
        Dim item61 As RadComboBoxItem = Me.__BuildControl__control858()
        __ctrl.Add(item61)
        Dim item62 As RadComboBoxItem = Me.__BuildControl__control859()
        __ctrl.Add(item62)
        Dim item63 As RadComboBoxItem = Me.__BuildControl__control860()
        __ctrl.Add(item63)
        Dim item64 As RadComboBoxItem = Me.__BuildControl__control861()
        __ctrl.Add(item64)
        Dim item65 As RadComboBoxItem = Me.__BuildControl__control862()
        __ctrl.Add(item65)
        Dim item66 As RadComboBoxItem = Me.__BuildControl__control863()
        __ctrl.Add(item66)
        Dim item67 As RadComboBoxItem = Me.__BuildControl__control864()
        __ctrl.Add(item67)
        Dim item68 As RadComboBoxItem = Me.__BuildControl__control865()
        __ctrl.Add(item68)
        Dim item69 As RadComboBoxItem = Me.__BuildControl__control866()
        __ctrl.Add(item69)
        Dim item70 As RadComboBoxItem = Me.__BuildControl__control867()
        __ctrl.Add(item70)
        Dim item71 As RadComboBoxItem = Me.__BuildControl__control868()
        __ctrl.Add(item71)
        Dim item72 As RadComboBoxItem = Me.__BuildControl__control869()
        __ctrl.Add(item72)
        Dim item73 As RadComboBoxItem = Me.__BuildControl__control870()
        __ctrl.Add(item73)
        Dim item74 As RadComboBoxItem = Me.__BuildControl__control871()
        __ctrl.Add(item74)
        Dim item75 As RadComboBoxItem = Me.__BuildControl__control872()
        __ctrl.Add(item75)
        Dim item76 As RadComboBoxItem = Me.__BuildControl__control873()
        __ctrl.Add(item76)
        Dim item77 As RadComboBoxItem = Me.__BuildControl__control874()
        __ctrl.Add(item77)
        Dim item78 As RadComboBoxItem = Me.__BuildControl__control875()
        __ctrl.Add(item78)
        Dim item79 As RadComboBoxItem = Me.__BuildControl__control876()
        __ctrl.Add(item79)
        Dim item80 As RadComboBoxItem = Me.__BuildControl__control877()
        __ctrl.Add(item80)
        Dim item81 As RadComboBoxItem = Me.__BuildControl__control878()
        __ctrl.Add(item81)
        Dim item82 As RadComboBoxItem = Me.__BuildControl__control879()
        __ctrl.Add(item82)
        Dim item83 As RadComboBoxItem = Me.__BuildControl__control880()
        __ctrl.Add(item83)
        Dim item84 As RadComboBoxItem = Me.__BuildControl__control881()
        __ctrl.Add(item84)
        Dim item85 As RadComboBoxItem = Me.__BuildControl__control882()
        __ctrl.Add(item85)
        Dim item86 As RadComboBoxItem = Me.__BuildControl__control883()
        __ctrl.Add(item86)
        Dim item87 As RadComboBoxItem = Me.__BuildControl__control884()
        __ctrl.Add(item87)
        Dim item88 As RadComboBoxItem = Me.__BuildControl__control885()
        __ctrl.Add(item88)
        Dim item89 As RadComboBoxItem = Me.__BuildControl__control886()
        __ctrl.Add(item89)
        Dim item90 As RadComboBoxItem = Me.__BuildControl__control887()
        __ctrl.Add(item90)
        Dim item91 As RadComboBoxItem = Me.__BuildControl__control888()
        __ctrl.Add(item91)
        Dim item92 As RadComboBoxItem = Me.__BuildControl__control889()
        __ctrl.Add(item92)
        Dim item93 As RadComboBoxItem = Me.__BuildControl__control890()
        __ctrl.Add(item93)
        Dim item94 As RadComboBoxItem = Me.__BuildControl__control891()
        __ctrl.Add(item94)
        Dim item95 As RadComboBoxItem = Me.__BuildControl__control892()
        __ctrl.Add(item95)
        Dim item96 As RadComboBoxItem = Me.__BuildControl__control893()
        __ctrl.Add(item96)
        Dim item97 As RadComboBoxItem = Me.__BuildControl__control894()
        __ctrl.Add(item97)
        Dim item98 As RadComboBoxItem = Me.__BuildControl__control895()
        __ctrl.Add(item98)
        Dim item99 As RadComboBoxItem = Me.__BuildControl__control896()
        __ctrl.Add(item99)
        Dim item100 As RadComboBoxItem = Me.__BuildControl__control897()
        __ctrl.Add(item100)
        Dim item101 As RadComboBoxItem = Me.__BuildControl__control898()
        __ctrl.Add(item101)
        Dim item102 As RadComboBoxItem = Me.__BuildControl__control899()
        __ctrl.Add(item102)
        Dim item103 As RadComboBoxItem = Me.__BuildControl__control900()
        __ctrl.Add(item103)
        Dim item104 As RadComboBoxItem = Me.__BuildControl__control901()
        __ctrl.Add(item104)
        Dim item105 As RadComboBoxItem = Me.__BuildControl__control902()
        __ctrl.Add(item105)
        Dim item106 As RadComboBoxItem = Me.__BuildControl__control903()
        __ctrl.Add(item106)
        Dim item107 As RadComboBoxItem = Me.__BuildControl__control904()
        __ctrl.Add(item107)
        Dim item108 As RadComboBoxItem = Me.__BuildControl__control905()
        __ctrl.Add(item108)
        Dim item109 As RadComboBoxItem = Me.__BuildControl__control906()
        __ctrl.Add(item109)
        Dim item110 As RadComboBoxItem = Me.__BuildControl__control907()
        __ctrl.Add(item110)
        Dim item111 As RadComboBoxItem = Me.__BuildControl__control908()
        __ctrl.Add(item111)
        Dim item112 As RadComboBoxItem = Me.__BuildControl__control909()
        __ctrl.Add(item112)
        Dim item113 As RadComboBoxItem = Me.__BuildControl__control910()
        __ctrl.Add(item113)
        Dim item114 As RadComboBoxItem = Me.__BuildControl__control911()
        __ctrl.Add(item114)
        Dim item115 As RadComboBoxItem = Me.__BuildControl__control912()
        __ctrl.Add(item115)
        Dim item116 As RadComboBoxItem = Me.__BuildControl__control913()
        __ctrl.Add(item116)
        Dim item117 As RadComboBoxItem = Me.__BuildControl__control914()
        __ctrl.Add(item117)
        Dim item118 As RadComboBoxItem = Me.__BuildControl__control915()
        __ctrl.Add(item118)
        Dim item119 As RadComboBoxItem = Me.__BuildControl__control916()
        __ctrl.Add(item119)
        Dim item120 As RadComboBoxItem = Me.__BuildControl__control917()
        __ctrl.Add(item120)
        Dim item121 As RadComboBoxItem = Me.__BuildControl__control918()
        __ctrl.Add(item121)
        Dim item122 As RadComboBoxItem = Me.__BuildControl__control919()
        __ctrl.Add(item122)
        Dim item123 As RadComboBoxItem = Me.__BuildControl__control920()
        __ctrl.Add(item123)
        Dim item124 As RadComboBoxItem = Me.__BuildControl__control921()
        __ctrl.Add(item124)
        Dim item125 As RadComboBoxItem = Me.__BuildControl__control922()
        __ctrl.Add(item125)
        Dim item126 As RadComboBoxItem = Me.__BuildControl__control923()
        __ctrl.Add(item126)
        Dim item127 As RadComboBoxItem = Me.__BuildControl__control924()
        __ctrl.Add(item127)
        Dim item128 As RadComboBoxItem = Me.__BuildControl__control925()
        __ctrl.Add(item128)
        Dim item129 As RadComboBoxItem = Me.__BuildControl__control926()
        __ctrl.Add(item129)
        Dim item130 As RadComboBoxItem = Me.__BuildControl__control927()
        __ctrl.Add(item130)
        Dim item131 As RadComboBoxItem = Me.__BuildControl__control928()
        __ctrl.Add(item131)
        Dim item132 As RadComboBoxItem = Me.__BuildControl__control929()
        __ctrl.Add(item132)
        Dim item133 As RadComboBoxItem = Me.__BuildControl__control930()
        __ctrl.Add(item133)
        Dim item134 As RadComboBoxItem = Me.__BuildControl__control931()
        __ctrl.Add(item134)
        Dim item135 As RadComboBoxItem = Me.__BuildControl__control932()
        __ctrl.Add(item135)
        Dim item136 As RadComboBoxItem = Me.__BuildControl__control933()
        __ctrl.Add(item136)
        Dim item137 As RadComboBoxItem = Me.__BuildControl__control934()
        __ctrl.Add(item137)
        Dim item138 As RadComboBoxItem = Me.__BuildControl__control935()
        __ctrl.Add(item138)
        Dim item139 As RadComboBoxItem = Me.__BuildControl__control936()
        __ctrl.Add(item139)
        Dim item140 As RadComboBoxItem = Me.__BuildControl__control937()
        __ctrl.Add(item140)
        Dim item141 As RadComboBoxItem = Me.__BuildControl__control938()
        __ctrl.Add(item141)
        Dim item142 As RadComboBoxItem = Me.__BuildControl__control939()
        __ctrl.Add(item142)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlCodePage() As RadComboBox
        Dim comboBox As New RadComboBox()
        Me.CodePage = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "CodePage"
        comboBox.Skin = "Metro"
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(comboBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control797(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 175553, 19557, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control940() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating nested Password Lists, users must have the following permissions on the parent Folder (Admin access is always allowed):</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 195110, 256, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control942() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "View"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control943() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Modify"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control941(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control942()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control943()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlCreatePLParentAccess() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim checkBoxList As New Global.System.Web.UI.WebControls.CheckBoxList()
        Me.CreatePLParentAccess = checkBoxList
        checkBoxList.ApplyStyleSheetSkin(Me)
        checkBoxList.ID = "CreatePLParentAccess"
        checkBoxList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        checkBoxList.AutoPostBack = True
        Me.__BuildControl__control941(checkBoxList.Items)
        Me.__PageInspector_SetTraceData(New Object() {checkBoxList, Nothing, 195366, 307, False})
        Return checkBoxList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control944() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Modify permissions for Password Lists can:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 195673, 157, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control946() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Add Passwords"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control947() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Edit Passwords"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control948() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Delete Passwords"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control945(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control946()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control947()
        __ctrl.Add(item2)
        Dim item3 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control948()
        __ctrl.Add(item3)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlModifyPermission() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim checkBoxList As New Global.System.Web.UI.WebControls.CheckBoxList()
        Me.ModifyPermission = checkBoxList
        checkBoxList.ApplyStyleSheetSkin(Me)
        checkBoxList.ID = "ModifyPermission"
        checkBoxList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        checkBoxList.AutoPostBack = True
        Me.__BuildControl__control945(checkBoxList.Items)
        Me.__PageInspector_SetTraceData(New Object() {checkBoxList, Nothing, 195830, 408, False})
        Return checkBoxList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control949() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users who have modify rights to a Password List to delete the Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 196238, 199, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control951() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control952() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control950(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control951()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control952()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlPLModifyDelete() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.PLModifyDelete = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "PLModifyDelete"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control950(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 196437, 283, False})
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control953() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>To access the Recycle Bin for Password Lists, you must have the following permissions on the Password List:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 196720, 248, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control955() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Administrator Rights"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control956() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "Modify Rights"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control954(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control955()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control956()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlEmptyRecycleAdmin() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.EmptyRecycleAdmin = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "EmptyRecycleAdmin"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control954(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 196968, 314, False})
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control957() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                                              " & vbCrLf & "                        <strong>When administering Password List permissions from within the 'Administration' area, prevent Security Administrators from granting themselves permissions to passwords - either via their own account, or security groups which they are a member of:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 197282, 435, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control959() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control960() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control958(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control959()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control960()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlPreventSecAdminPLPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.PreventSecAdminPLPermissions = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "PreventSecAdminPLPermissions"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control958(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 197717, 313, False})
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control961() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>When users create a Password List and copy permissions from another Password List or Template, also add permissions for the user creating the Password List:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 198030, 300, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control963() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control964() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control962(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control963()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control964()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAddCreatorToTemplatePermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AddCreatorToTemplatePermissions = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AddCreatorToTemplatePermissions"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control962(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 198330, 316, False})
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control965() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Hide the Inbuilt Password List Templates from all users:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 198646, 197, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control967() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function
    <DebuggerNonUserCode>
    Private Function __BuildControl__control798() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Web Server Default Code Page"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 175103, 92, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control799() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (864)"
        item.Value = "IBM864"
        item.ToolTip = "CodePage = IBM864"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 175263, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control800() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ASMO 708)"
        item.Value = "ASMO-708"
        item.ToolTip = "CodePage = ASMO-708"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 175402, 114, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control801() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (DOS)"
        item.Value = "DOS-720"
        item.ToolTip = "CodePage = DOS-720"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 175550, 107, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control802() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ISO)"
        item.Value = "iso-8859-6"
        item.ToolTip = "CodePage = iso-8859-6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 175691, 113, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control803() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Mac)"
        item.Value = "x-mac-arabic"
        item.ToolTip = "CodePage = x-mac-arabic"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 175838, 117, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control804() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Windows)"
        item.Value = "windows-1256"
        item.ToolTip = "CodePage = windows-1256"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 175989, 121, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control805() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (DOS)"
        item.Value = "ibm775"
        item.ToolTip = "CodePage = ibm775"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176150, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control806() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (ISO)"
        item.Value = "iso-8859-4"
        item.ToolTip = "CodePage = iso-8859-4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176289, 113, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control807() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (Windows)"
        item.Value = "windows-1257"
        item.ToolTip = "CodePage = windows-1257"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176436, 121, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control808() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (DOS)"
        item.Value = "ibm852"
        item.ToolTip = "CodePage = ibm852"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176597, 115, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control809() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (ISO)"
        item.Value = "iso-8859-2"
        item.ToolTip = "CodePage = iso-8859-2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176746, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control810() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Mac)"
        item.Value = "x-mac-ce"
        item.ToolTip = "CodePage = x-mac-ce"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176903, 119, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control811() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Windows)"
        item.Value = "windows-1250"
        item.ToolTip = "CodePage = windows-1250"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177056, 131, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control812() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (EUC)"
        item.Value = "EUC-CN"
        item.ToolTip = "CodePage = EUC-CN"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177227, 117, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control813() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB18030)"
        item.Value = "GB18030"
        item.ToolTip = "CodePage = GB18030"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177378, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control814() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312)"
        item.Value = "gb2312"
        item.ToolTip = "CodePage = gb2312"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177535, 120, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control815() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312-80)"
        item.Value = "x-cp20936"
        item.ToolTip = "CodePage = x-cp20936"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177689, 129, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control816() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (HZ)"
        item.Value = "hz-gb-2312"
        item.ToolTip = "CodePage = hz-gb-2312"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177852, 124, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control817() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (ISO-2022)"
        item.Value = "x-cp50227"
        item.ToolTip = "CodePage = x-cp50227"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178010, 128, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control818() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (Mac)"
        item.Value = "x-mac-chinesesimp"
        item.ToolTip = "CodePage = x-mac-chinesesimp"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178172, 139, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control819() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Big5)"
        item.Value = "big5"
        item.ToolTip = "CodePage = big5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178351, 115, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control820() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (CNS)"
        item.Value = "x-Chinese-CNS"
        item.ToolTip = "CodePage = x-Chinese-CNS"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178500, 132, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control821() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Eten)"
        item.Value = "x-Chinese-Eten"
        item.ToolTip = "CodePage = x-Chinese-Eten"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178666, 135, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control822() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Mac)"
        item.Value = "x-mac-chinesetrad"
        item.ToolTip = "CodePage = x-mac-chinesetrad"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178835, 140, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control823() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Croatian (Mac)"
        item.Value = "x-mac-croatian"
        item.ToolTip = "CodePage = x-mac-croatian"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 179015, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control824() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (DOS)"
        item.Value = "cp866"
        item.ToolTip = "CodePage = cp866"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 179178, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control825() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (ISO)"
        item.Value = "iso-8859-5"
        item.ToolTip = "CodePage = iso-8859-5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 179317, 115, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control826() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-R)"
        item.Value = "koi8-r"
        item.ToolTip = "CodePage = koi8-r"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 179466, 110, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control827() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-U)"
        item.Value = "koi8-u"
        item.ToolTip = "CodePage = koi8-u"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 179610, 110, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control828() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Mac)"
        item.Value = "x-mac-cyrillic"
        item.ToolTip = "CodePage = x-mac-cyrillic"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 179754, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control829() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Windows)"
        item.Value = "windows-1251"
        item.ToolTip = "CodePage = windows-1251"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 179911, 123, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control830() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Estonian (ISO)"
        item.Value = "iso-8859-13"
        item.ToolTip = "CodePage = iso-8859-13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 180074, 117, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control831() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Europa"
        item.Value = "x-Europa"
        item.ToolTip = "CodePage = x-Europa"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 180231, 103, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control832() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "French Canadian (DOS)"
        item.Value = "IBM863"
        item.ToolTip = "CodePage = IBM863"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 180374, 114, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control833() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "German (IA5)"
        item.Value = "x-IA5-German"
        item.ToolTip = "CodePage = x-IA5-German"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 180522, 117, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control834() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (DOS)"
        item.Value = "ibm737"
        item.ToolTip = "CodePage = ibm737"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 180673, 104, False})
        Return item
    End Function

End Class
End Namespace
