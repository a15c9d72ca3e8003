Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRestoreLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
        Me.RestoreLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Default Logo"
        ctrl.OnClientClicked = "restoreButton1Pressed"
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115279, 223, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control467() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115502, 32, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control468(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAsyncUpload1() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As Global.Telerik.Web.UI.RadAsyncUpload = New Global.Telerik.Web.UI.RadAsyncUpload()
        Me.AsyncUpload1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload1"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded1"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved1"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ctrl.TargetFolder = "~/images/logos/"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control468(ctrl.Localization)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115534, 523, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Dialog Title and Logo for Authentication Screens</legend>" & vbCrLf & "                            Please specify the Page Title and Logo for any authentication Dialogs in Passwordstate.<br /><br />" & vbCrLf & "                            <strong>Dialog Title Text:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 116057, 455, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDialogTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.DialogTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogTitle"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 116512, 89, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 116601, 72, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control471() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Dialog Logo")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 116733, 11, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDialogLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.DialogLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogLabel"
        ctrl.CssClass = "title"
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control471()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 116673, 83, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control472() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" (Recommended size = 225W x 30H, and either .png .gif or .jpg format)" & vbCrLf & "                            <div style=""padding: 10px; border: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 116756, 283, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDialogLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlImage = New Global.System.Web.UI.HtmlControls.HtmlImage()
        Me.DialogLogo = ctrl
        ctrl.ID = "DialogLogo"
        ctrl.Src = ""
        ctrl.Alt = ""
        ctrl.Border = 0
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117039, 63, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control473() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117102, 68, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRestoreDialogLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
        Me.RestoreDialogLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreDialogLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Default Logo"
        ctrl.OnClientClicked = "restoreButton2Pressed"
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117170, 229, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                             ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117399, 33, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control475(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAsyncUpload2() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As Global.Telerik.Web.UI.RadAsyncUpload = New Global.Telerik.Web.UI.RadAsyncUpload()
        Me.AsyncUpload2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload2"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded2"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved2"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ctrl.TargetFolder = "~/images/logos/"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control475(ctrl.Localization)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117432, 523, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control476() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf & "                         " & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Mobile Client Title and Logo</legend>" & vbCrLf & "                            Please specify the Logo you would like to use for the Passwordstate Mobile Client." & vbCrLf & "                            <br /><br />" & vbCrLf & "                             <strong>Page Title Text:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 117955, 460, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileTitle"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118415, 89, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control477() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118504, 72, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control478() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Mobile Client Logo")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118631, 18, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.CssClass = "title"
        Dim literal As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control478()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118576, 85, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control479() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" (Recommended size = 240W x 26H, and either .png .gif or .jpg format)" & vbCrLf & "                            <div style=""padding: 10px; border: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118661, 283, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlImage = New Global.System.Web.UI.HtmlControls.HtmlImage()
        Me.MobileLogo = ctrl
        ctrl.ID = "MobileLogo"
        ctrl.Src = ""
        ctrl.Alt = ""
        ctrl.Border = 0
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 118944, 63, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control480() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119007, 68, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRestoreMobileLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
        Me.RestoreMobileLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreMobileLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Mobile Logo"
        ctrl.OnClientClicked = "restoreButton3Pressed"
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119075, 228, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control481() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                             ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119303, 33, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control482(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAsyncUpload3() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As Global.Telerik.Web.UI.RadAsyncUpload = New Global.Telerik.Web.UI.RadAsyncUpload()
        Me.AsyncUpload3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload3"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded3"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved3"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ctrl.TargetFolder = "~/mobile/images/"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control482(ctrl.Localization)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119336, 524, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control483() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf & "                         " & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                        <table style=""border: 0px"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                    <fieldset style=""width: 360px; height: 330px;"">" & vbCrLf & "                                    <legend class=""title"">Base Color</legend>" & vbCrLf & "                                        Please select the Base Color to use throughout Passwordstate.<br /><br />" & vbCrLf & "                                        <strong>Color Palette</strong>" & vbCrLf & "                                        <table style=""border: 0px;"">" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 119860, 848, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control484() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 120772, 46, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control486() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Apex"
        ctrl.Value = "Apex"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121049, 52, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control487() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Aspect"
        ctrl.Value = "Aspect"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121151, 56, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control488() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Civic"
        ctrl.Value = "Civic"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121257, 54, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control489() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Concourse"
        ctrl.Value = "Concourse"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121361, 62, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control490() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Equity"
        ctrl.Value = "Equity"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121473, 56, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control491() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Flow"
        ctrl.Value = "Flow"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121579, 52, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control492() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Foundry"
        ctrl.Value = "Foundry"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121681, 58, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control493() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Median"
        ctrl.Value = "Median"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121789, 56, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control494() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Metro"
        ctrl.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121895, 54, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control495() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Module"
        ctrl.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 121999, 56, False})
        Return ctrl
    End Function

End Class
End Namespace
