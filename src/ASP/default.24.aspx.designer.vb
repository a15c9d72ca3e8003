Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control744(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control745()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control746()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control747()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control748()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control749()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control750()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control751()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control752()
        __ctrl.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control753()
        __ctrl.Add(item9)
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control754()
        __ctrl.Add(item10)
        Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control755()
        __ctrl.Add(item11)
        Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control756()
        __ctrl.Add(item12)
        Dim item13 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control757()
        __ctrl.Add(item13)
        Dim item14 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control758()
        __ctrl.Add(item14)
        Dim item15 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control759()
        __ctrl.Add(item15)
        Dim item16 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control760()
        __ctrl.Add(item16)
        Dim item17 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control761()
        __ctrl.Add(item17)
        Dim item18 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control762()
        __ctrl.Add(item18)
        Dim item19 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control763()
        __ctrl.Add(item19)
        Dim item20 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control764()
        __ctrl.Add(item20)
        Dim item21 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control765()
        __ctrl.Add(item21)
        Dim item22 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control766()
        __ctrl.Add(item22)
        Dim item23 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control767()
        __ctrl.Add(item23)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
        Dim control As New Global.Telerik.Web.UI.RadComboBox()
        MobileAuthenticationOption = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MobileAuthenticationOption"
        control.Skin = "Metro"
        control.CausesValidation = False
        control.Width = New Global.System.Web.UI.WebControls.Unit(330.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        control.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control744(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 168583, 2576, False})
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control768() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Please select the Theme you would like to use with the Mobile Client:</strong>&nbsp;<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 171159, 195, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control770() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Fiori"
        item.Value = "kendo.mobile.fiori.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 171497, 75, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control771() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Flat"
        item.Value = "kendo.mobile.flat.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 171602, 73, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control772() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Material"
        item.Value = "kendo.mobile.material.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 171733, 81, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control773() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Nova"
        item.Value = "kendo.mobile.nova.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 171888, 73, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control774() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Office365"
        item.Value = "kendo.mobile.office365.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 172035, 83, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control769(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control770()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control771()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control772()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control773()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control774()
        __ctrl.Add(item5)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileTheme() As Global.Telerik.Web.UI.RadComboBox
        Dim control As New Global.Telerik.Web.UI.RadComboBox()
        MobileTheme = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MobileTheme"
        control.Skin = "Metro"
        control.Width = New Global.System.Web.UI.WebControls.Unit(330.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control769(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 171354, 886, False})
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control775() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>The Mobile Access Pin Number for user authentication must be a minimum length of:</strong>&nbsp;<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172240, 202, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control777() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 172598, 46, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control778() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 172674, 46, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control779() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "6"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 172750, 46, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control780() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "7"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 172826, 46, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control781() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "8"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 172902, 46, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control782() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "9"
        item.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 172978, 46, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control783() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 173054, 48, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control776(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control777()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control778()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control779()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control780()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control781()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control782()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control783()
        __ctrl.Add(item7)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPinCodeLength() As Global.Telerik.Web.UI.RadComboBox
        Dim control As New Global.Telerik.Web.UI.RadComboBox()
        MobileAccessPinCodeLength = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MobileAccessPinCodeLength"
        control.Skin = "Metro"
        control.Width = New Global.System.Web.UI.WebControls.Unit(45.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control776(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 172442, 782, False})
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control784() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>The Inactivity Timeout for Mobile Access is (mins):</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173224, 168, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        MobileTimeout = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MobileTimeout"
        control.MaxLength = 100
        control.Width = New Global.System.Web.UI.WebControls.Unit(170.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 173392, 92, False})
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control785() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                   " & vbCrLf & "                    <strong>Protect against brute force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173484, 285, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileBrutForceAttempts() As Global.System.Web.UI.WebControls.TextBox
        Dim control As New Global.System.Web.UI.WebControls.TextBox()
        MobileBrutForceAttempts = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MobileBrutForceAttempts"
        control.MaxLength = 100
        control.Width = New Global.System.Web.UI.WebControls.Unit(170.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 173769, 101, False})
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control786() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173870, 82, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPage() As Global.Telerik.Web.UI.RadPageView
        Dim control As New Global.Telerik.Web.UI.RadPageView()
        MobileAccessPage = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MobileAccessPage"
        Dim introLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control735()
        Dim parser As Global.System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(introLiteral)
        Dim accessEnabledList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlMobileAccessEnabled()
        parser.AddParsedSubObject(accessEnabledList)
        Dim permissionsLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control739()
        parser.AddParsedSubObject(permissionsLiteral)
        Dim permissionsList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlMobileAccessPermissionsDefault()
        parser.AddParsedSubObject(permissionsList)
        Dim authenticationLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control743()
        parser.AddParsedSubObject(authenticationLiteral)
        Dim authenticationCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlMobileAuthenticationOption()
        parser.AddParsedSubObject(authenticationCombo)
        Dim themeLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control768()
        parser.AddParsedSubObject(themeLiteral)
        Dim themeCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlMobileTheme()
        parser.AddParsedSubObject(themeCombo)
        Dim pinLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control775()
        parser.AddParsedSubObject(pinLiteral)
        Dim pinCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlMobileAccessPinCodeLength()
        parser.AddParsedSubObject(pinCombo)
        Dim timeoutLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control784()
        parser.AddParsedSubObject(timeoutLiteral)
        Dim timeoutBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlMobileTimeout()
        parser.AddParsedSubObject(timeoutBox)
        Dim bruteForceLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control785()
        parser.AddParsedSubObject(bruteForceLiteral)
        Dim bruteForceBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlMobileBrutForceAttempts()
        parser.AddParsedSubObject(bruteForceBox)
        Dim closingLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control786()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 167003, 6971, False})
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control787() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 173974, 144, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control788() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for how Password Lists are used in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to export passwords from their Private Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 174183, 354, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control790() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control791() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control789(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control790()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control791()
        __ctrl.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExportPrivatePasswordLists() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim control As New Global.System.Web.UI.WebControls.RadioButtonList()
        ExportPrivatePasswordLists = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ExportPrivatePasswordLists"
        control.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control789(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 174537, 311, False})
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control792() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow Password List Administrators to export passwords from Shared Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 174848, 199, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control794() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control795() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control793(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control794()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control795()
        __ctrl.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExportSharedPasswordLists() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim control As New Global.System.Web.UI.WebControls.RadioButtonList()
        ExportSharedPasswordLists = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ExportSharedPasswordLists"
        control.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control793(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 175047, 294, False})
        Return control
    End Function

End Class
End Namespace
