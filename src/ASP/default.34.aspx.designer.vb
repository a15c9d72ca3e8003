Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1228() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "No Policy Required"
        item.Value = "No Policy"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 256753, 71, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1229() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Mandatory for Each New Session"
        item.Value = "Mandatory"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 256854, 89, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1230() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Acceptance Required"
        item.Value = "Acceptance"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 256973, 79, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1227(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim noPolicyItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1228()
        __ctrl.Add(noPolicyItem)
        Dim mandatoryItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1229()
        __ctrl.Add(mandatoryItem)
        Dim acceptanceItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1230()
        __ctrl.Add(acceptanceItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUAPComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.UAPComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UAPComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(265.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control1227(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 256610, 524, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1231() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>                   " & vbCrLf & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    <strong>User Acceptance Policy</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 257134, 230, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1233() As Global.Telerik.Web.UI.EditorCssFile
        Dim cssFile As Global.Telerik.Web.UI.EditorCssFile = New Global.Telerik.Web.UI.EditorCssFile()
        cssFile.Value = "~/App_Themes/EditorContentArea.css"
        Return cssFile
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1232(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
        Dim cssFile As Global.Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control1233()
        __ctrl.Add(cssFile)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        Dim ctrl As Global.Telerik.Web.UI.RadEditor = New Global.Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadEditor1"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(330.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NewLineMode = Global.Telerik.Web.UI.EditorNewLineModes.P
        ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.PageTop
        ctrl.StripFormattingOnPaste = CType(512, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        ctrl.EditModes = CType(Global.System.Enum.ToObject(GetType(Global.Telerik.Web.UI.EditModes), 5), Global.Telerik.Web.UI.EditModes)
        ctrl.ContentFilters = CType(Global.System.Enum.ToObject(GetType(Global.Telerik.Web.UI.EditorFilters), 98947), Global.Telerik.Web.UI.EditorFilters)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")
        Me.__BuildControl__control1232(ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 257364, 638, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1234() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258002, 46, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUAPPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.UAPPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UAPPage"
        Dim literal1226 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1226()
        Dim newUAPComboBox As Global.Telerik.Web.UI.RadComboBox
        Dim literal1231 As Global.System.Web.UI.LiteralControl
        Dim newRadEditor As Global.Telerik.Web.UI.RadEditor
        Dim literal1234 As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(literal1226)
        newUAPComboBox = Me.__BuildControlUAPComboBox()
        parser.AddParsedSubObject(newUAPComboBox)
        literal1231 = Me.__BuildControl__control1231()
        parser.AddParsedSubObject(literal1231)
        newRadEditor = Me.__BuildControlRadEditor1()
        parser.AddParsedSubObject(newRadEditor)
        literal1234 = Me.__BuildControl__control1234()
        parser.AddParsedSubObject(literal1234)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 256033, 2037, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1235() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of User Acceptance Policy Tab -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258070, 74, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(1193.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CssClass = "multiPage"

        Dim literal72 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control72()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(literal72)
        Dim newActiveDirectoryOptionsPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlActiveDirectoryOptionsPage()
        parser.AddParsedSubObject(newActiveDirectoryOptionsPage)
        Dim literal175 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control175()
        parser.AddParsedSubObject(literal175)
        Dim newAllowedIPPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlAllowedIPPage()
        parser.AddParsedSubObject(newAllowedIPPage)
        Dim literal207 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control207()
        parser.AddParsedSubObject(literal207)
        Dim newAPIKeyPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlAPIKeyPage()
        parser.AddParsedSubObject(newAPIKeyPage)
        Dim literal246 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control246()
        parser.AddParsedSubObject(literal246)
        Dim newRadPageView1 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlRadPageView1()
        parser.AddParsedSubObject(newRadPageView1)
        Dim literal293 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control293()
        parser.AddParsedSubObject(literal293)
        Dim newAuthenticationPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlAuthenticationPage()
        parser.AddParsedSubObject(newAuthenticationPage)
        Dim literal454 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control454()
        parser.AddParsedSubObject(literal454)
        Dim newBrandingPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlBrandingPage()
        parser.AddParsedSubObject(newBrandingPage)
        Dim literal540 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control540()
        parser.AddParsedSubObject(literal540)
        Dim newCheckUpdatesPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlCheckUpdatesPage()
        parser.AddParsedSubObject(newCheckUpdatesPage)
        Dim literal552 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control552()
        parser.AddParsedSubObject(literal552)
        Dim newEmailOptionsPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlEmailOptionsPage()
        parser.AddParsedSubObject(newEmailOptionsPage)
        Dim literal599 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control599()
        parser.AddParsedSubObject(literal599)
        Dim newFolderOptionsPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlFolderOptionsPage()
        parser.AddParsedSubObject(newFolderOptionsPage)
        Dim literal621 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control621()
        parser.AddParsedSubObject(literal621)
        Dim newHighAvailabilityPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlHighAvailabilityPage()
        parser.AddParsedSubObject(newHighAvailabilityPage)
        Dim literal628 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control628()
        parser.AddParsedSubObject(literal628)
        Dim newHostsPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlHostsPage()
        parser.AddParsedSubObject(newHostsPage)
        Dim literal656 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control656()
        parser.AddParsedSubObject(literal656)
        Dim newMiscellaneousPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlMiscellaneousPage()
        parser.AddParsedSubObject(newMiscellaneousPage)
        Dim literal734 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control734()
        parser.AddParsedSubObject(literal734)
        Dim newMobileAccessPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlMobileAccessPage()
        parser.AddParsedSubObject(newMobileAccessPage)
        Dim literal787 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control787()
        parser.AddParsedSubObject(literal787)
        Dim newPasswordListOptionsPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordListOptionsPage()
        parser.AddParsedSubObject(newPasswordListOptionsPage)
        Dim literal1056 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1056()
        parser.AddParsedSubObject(literal1056)
        Dim newPasswordOptionsPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordOptionsPage()
        parser.AddParsedSubObject(newPasswordOptionsPage)
        Dim literal1142 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1142()
        parser.AddParsedSubObject(literal1142)
        Dim newPasswordResetPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordResetPage()
        parser.AddParsedSubObject(newPasswordResetPage)
        Dim literal1158 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1158()
        parser.AddParsedSubObject(literal1158)
        Dim newProxyServerPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlProxyServerPage()
        parser.AddParsedSubObject(newProxyServerPage)
        Dim literal1175 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1175()
        parser.AddParsedSubObject(literal1175)
        Dim newSelfDestructPageView As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlSelfDestructPageView()
        parser.AddParsedSubObject(newSelfDestructPageView)
        Dim literal1214 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1214()
        parser.AddParsedSubObject(literal1214)
        Dim newUsageTrackingPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlUsageTrackingPage()
        parser.AddParsedSubObject(newUsageTrackingPage)
        Dim literal1225 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1225()
        parser.AddParsedSubObject(literal1225)
        Dim newUAPPage As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlUAPPage()
        parser.AddParsedSubObject(newUAPPage)
        Dim literal1235 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1235()
        parser.AddParsedSubObject(literal1235)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31391, 226776, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1236() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "        <div style=""width: 1195px; padding-top: 10px;"">" & vbCrLf & "        <div style=""float:right;"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258167, 107, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1237() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258405, 4, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return checkPageValid()"
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1237()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 258274, 152, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1238() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258426, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1239() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Save & Close")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258547, 12, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveCloseButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.SaveCloseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveCloseButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "return checkPageValid()"
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control1239()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 258436, 140, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1240() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        <br /><br />" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258576, 64, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator3 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator3"
        validator.ControlToValidate = "InactivityTimeout"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Inactivity Time Out is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 258640, 209, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1241() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 258849, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "RemoteInactivityTimeout"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Inactivity Time Out for Allowed IP Ranges is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 258859, 237, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1242() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 259096, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator6() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator6 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator6"
        validator.ControlToValidate = "AutoClearClipboard"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Automatically Clear Clipboard is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 259106, 220, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1243() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 259326, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator7() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator7 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator7"
        validator.ControlToValidate = "AutoHidePasswords"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Set Time is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 259336, 214, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1244() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 259550, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator8() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator8 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator8"
        validator.ControlToValidate = "VeryPoorComplexity"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Very Poor Password Complexity is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 259560, 236, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1245() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 259796, 10, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator9() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator9 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator9"
        validator.ControlToValidate = "WeakComplexity"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Weak Password Complexity is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 259806, 227, False})
        Return validator
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1246() As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 260033, 10, True})
        Return literal
    End Function
End Class
End Namespace
