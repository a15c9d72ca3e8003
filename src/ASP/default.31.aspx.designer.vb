Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1079() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1077(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1078()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1079()
        __ctrl.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventPersonalGenerator() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        PreventPersonalGenerator = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "PreventPersonalGenerator"
        list.AutoPostBack = True
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1077(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 217119, 313, False})
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1080() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to use the 'Expire Password Now' menu when they only have View access to the password:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 217432, 210, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1082() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1083() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1081(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1082()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1083()
        __ctrl.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpireNowViewAccess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        ExpireNowViewAccess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ExpireNowViewAccess"
        list.AutoPostBack = True
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1081(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 217642, 308, False})
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1084() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>When adding new password records where the Password List is configured for Password Resets, do you want to automatically check the Password Reset and Account Heartbeat checkboxes:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 217950, 291, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1086() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1087() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1085(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1086()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1087()
        __ctrl.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckManagedSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        CheckManagedSettings = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "CheckManagedSettings"
        list.AutoPostBack = True
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1085(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 218241, 309, False})
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1088() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator on the menu Tools -> Password Generator, select the following Password Generator Policy as the default:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 218550, 243, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        DefaultPasswordGenerator = combo
        DirectCast(combo, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        DirectCast(combo, Global.System.Web.UI.Control).ID = "DefaultPasswordGenerator"
        DirectCast(combo, Global.Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        DirectCast(combo, Global.Telerik.Web.UI.RadDataBoundControl).Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        DirectCast(combo, Global.Telerik.Web.UI.ControlItemContainer).CausesValidation = False
        combo.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        DirectCast(combo, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 218793, 338, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1089() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <table style=""padding: 0px; border: 0px; padding-top: 5px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>And prevent users from selecting a different Policy</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 219131, 290, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1091() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1092() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1090(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1091()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1092()
        __ctrl.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventGeneratorChange() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        PreventGeneratorChange = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "PreventGeneratorChange"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1090(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 219421, 327, False})
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1093() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                                               " & vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator icon in the top right-hand side of the screen, use the following Password Generator settings to generate random passwords:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 219748, 425, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordGeneratorToolbar() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        DefaultPasswordGeneratorToolbar = combo
        DirectCast(combo, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        DirectCast(combo, Global.System.Web.UI.Control).ID = "DefaultPasswordGeneratorToolbar"
        DirectCast(combo, Global.Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        DirectCast(combo, Global.Telerik.Web.UI.RadDataBoundControl).Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        combo.AutoPostBack = True
        DirectCast(combo, Global.Telerik.Web.UI.ControlItemContainer).CausesValidation = False
        combo.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        DirectCast(combo, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 220173, 345, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1094() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users add/edit passwords, alert them when a 'Bad Password' is specified and rate it as:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 220518, 215, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1096() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        DirectCast(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Allow Bad Passwords"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 220928, 64, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1097() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        DirectCast(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Very Poor"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 221026, 54, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1098() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        DirectCast(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Weak"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 221114, 49, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1099() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        DirectCast(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Average"
        item.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 221197, 52, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1100() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        DirectCast(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Strong"
        item.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 221283, 51, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1101() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        DirectCast(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Excellent"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 221368, 54, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1095(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim allowItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1096()
        __ctrl.Add(allowItem)
        Dim veryPoorItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1097()
        __ctrl.Add(veryPoorItem)
        Dim weakItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1098()
        __ctrl.Add(weakItem)
        Dim averageItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1099()
        __ctrl.Add(averageItem)
        Dim strongItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1100()
        __ctrl.Add(strongItem)
        Dim excellentItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1101()
        __ctrl.Add(excellentItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordStrengthIndicator() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        BadPasswordStrengthIndicator = combo
        DirectCast(combo, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        DirectCast(combo, Global.System.Web.UI.Control).ID = "BadPasswordStrengthIndicator"
        DirectCast(combo, Global.Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        DirectCast(combo, Global.Telerik.Web.UI.RadDataBoundControl).Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        DirectCast(combo, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control1095(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 220733, 775, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1102() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Automatically clear clipboard after the following specified number of seconds:</strong>&nbsp;(this is only possible in older versions of Internet Explorer)<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 221508, 269, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoClearClipboard() As Global.System.Web.UI.WebControls.TextBox
        Dim box As New Global.System.Web.UI.WebControls.TextBox()
        AutoClearClipboard = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AutoClearClipboard"
        box.MaxLength = 100
        box.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        DirectCast(box, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 221777, 121, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1103() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Passwords column in grids, show a fixed character length for the password i.e all records set to ***********:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 221898, 266, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordMaskingLength() As Global.System.Web.UI.WebControls.TextBox
        Dim box As New Global.System.Web.UI.WebControls.TextBox()
        PasswordMaskingLength = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordMaskingLength"
        box.MaxLength = 100
        box.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        DirectCast(box, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 222164, 124, False})
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1104() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to show actual length" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users are 'Requesting Access' to passwords, hide the following fields due to possible sensitive information being stored in them:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 222288, 294, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1106() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "UserName"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1107() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Description"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1108() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Notes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1105(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim userNameItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1106()
        __ctrl.Add(userNameItem)
        Dim descriptionItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1107()
        __ctrl.Add(descriptionItem)
        Dim notesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1108()
        __ctrl.Add(notesItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideFieldsRequestAccess() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim list As New Global.System.Web.UI.WebControls.CheckBoxList()
        HideFieldsRequestAccess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "HideFieldsRequestAccess"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1105(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 222582, 376, False})
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1109() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />       " & vbCrLf & vbCrLf & "                         <strong>Allow users to create password records when they only have Guest permissions to the Password List:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 222958, 197, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
        Dim img As New Global.System.Web.UI.WebControls.Image()
        Image5 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image5"
        img.ImageUrl = "~/images/comment.png"
        img.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        img.ToolTip = "Guest permissions are applied to a Password List when access to individual password records is granted"
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 223155, 208, False})
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1110() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 223363, 58, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1112() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

End Class
End Namespace
