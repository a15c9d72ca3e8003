Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1199() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Blue"
        item.Value = "default.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 252275, 59, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1200() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyan"
        item.Value = "cyan.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 252372, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1201() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Dark Cyan"
        item.Value = "dark-cyan.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 252466, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1202() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Dark Green"
        item.Value = "dark-green.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 252570, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1203() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Deep Orange"
        item.Value = "deep-orange.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 252676, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1204() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Gray"
        item.Value = "gray.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 252784, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1205() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Orange"
        item.Value = "orange.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 252878, 60, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1206() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Pink"
        item.Value = "pink.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 252976, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1198(ByVal items As RadComboBoxItemCollection)
        items.Add(Me.__BuildControl__control1199())
        items.Add(Me.__BuildControl__control1200())
        items.Add(Me.__BuildControl__control1201())
        items.Add(Me.__BuildControl__control1202())
        items.Add(Me.__BuildControl__control1203())
        items.Add(Me.__BuildControl__control1204())
        items.Add(Me.__BuildControl__control1205())
        items.Add(Me.__BuildControl__control1206())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructCSSFile() As RadComboBox
        Dim ctrl As New RadComboBox()
        Me.SelfDestructCSSFile = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructCSSFile"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(180.0R, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        ctrl.AutoPostBack = True
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: 3px !important;")
        Me.__BuildControl__control1198(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 252033, 1093, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1207() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                   " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <div class=""wrap demo-container size-medium"">" & vbCrLf & "                                <div class=""galleries"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 253126, 249, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1208() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 253442, 42, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1209(ByVal settings As ImageGalleryImageAreaSettings)
        settings.Height = New Unit(500.0R, UnitType.Pixel)
        settings.ShowNextPrevImageButtons = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1211(ByVal clientEvents As ImageGalleryClientEvents)
        clientEvents.OnNavigating = "imageNavigate"
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1210(ByVal settings As ImageGalleryClientSettings)
        Me.__BuildControl__control1211(settings.ClientEvents)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadImageGallery1() As RadImageGallery
        Dim ctrl As New RadImageGallery()
        Me.RadImageGallery1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.RenderMode = RenderMode.Lightweight
        ctrl.ID = "RadImageGallery1"
        ctrl.DisplayAreaMode = ImageGalleryDisplayAreaMode.Thumbnails
        ctrl.Width = New Unit(870.0R, UnitType.Pixel)
        ctrl.Visible = True
        ctrl.ImagesFolderPath = "/images/selfdestruct"
        Me.__BuildControl__control1209(ctrl.ImageAreaSettings)
        Me.__BuildControl__control1210(ctrl.ClientSettings)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 253484, 585, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1212() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 254069, 38, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlgalleriesPanel() As Panel
        Dim ctrl As New Panel()
        Me.galleriesPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "galleriesPanel"
        ctrl.CssClass = "galleries"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control1208())
        parser.AddParsedSubObject(Me.__BuildControlRadImageGallery1())
        parser.AddParsedSubObject(Me.__BuildControl__control1212())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 253375, 744, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1213() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 254119, 191, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructPageView() As RadPageView
        Dim ctrl As New RadPageView()
        Me.SelfDestructPageView = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructPageView"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control1176())
        parser.AddParsedSubObject(Me.__BuildControlSelfDestructManualButton())
        parser.AddParsedSubObject(Me.__BuildControl__control1178())
        parser.AddParsedSubObject(Me.__BuildControlDownloadSelfDestructButton())
        parser.AddParsedSubObject(Me.__BuildControl__control1180())
        parser.AddParsedSubObject(Me.__BuildControlSelfDestructForcePassphrase())
        parser.AddParsedSubObject(Me.__BuildControl__control1184())
        parser.AddParsedSubObject(Me.__BuildControlSelfDestructSeePhassphrase())
        parser.AddParsedSubObject(Me.__BuildControl__control1188())
        parser.AddParsedSubObject(Me.__BuildControlSendSelfDestructMessagesButton())
        parser.AddParsedSubObject(Me.__BuildControl__control1189())
        parser.AddParsedSubObject(Me.__BuildControlLabel6())
        parser.AddParsedSubObject(Me.__BuildControl__control1190())
        parser.AddParsedSubObject(Me.__BuildControlSelfDestructDefaultPassphrase())
        parser.AddParsedSubObject(Me.__BuildControl__control1191())
        parser.AddParsedSubObject(Me.__BuildControlLabel7())
        parser.AddParsedSubObject(Me.__BuildControl__control1192())
        parser.AddParsedSubObject(Me.__BuildControlSelfDestructURL())
        parser.AddParsedSubObject(Me.__BuildControl__control1193())
        parser.AddParsedSubObject(Me.__BuildControlLabel8())
        parser.AddParsedSubObject(Me.__BuildControl__control1194())
        parser.AddParsedSubObject(Me.__BuildControlSelfDestructEncryptionKey())
        parser.AddParsedSubObject(Me.__BuildControl__control1195())
        parser.AddParsedSubObject(Me.__BuildControlGenerateNewSelfDestructKeyButton())
        parser.AddParsedSubObject(Me.__BuildControl__control1197())
        parser.AddParsedSubObject(Me.__BuildControlSelfDestructCSSFile())
        parser.AddParsedSubObject(Me.__BuildControl__control1207())
        parser.AddParsedSubObject(Me.__BuildControlgalleriesPanel())
        parser.AddParsedSubObject(Me.__BuildControl__control1213())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 243542, 10790, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1214() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Self Destruct Messages Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Usage Tracking Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 254332, 138, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1215() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 254529, 22, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1216() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <br />" & vbCrLf & "                    It's possible to track usage statistics (web page visits) to the Passwordstate web site, by adding your own custom JavaScript code below, and select the position on the page where you want the code to be inserted. The code will be inserted on the main /default.aspx page." & vbCrLf & "                    <br /><br />" & vbCrLf & "                     <strong>Insert the JavaScript code below:</strong>&nbsp;" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 254616, 464, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1218() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do not insert any code"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1219() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Just after the beginning of the HEAD tag"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1220() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Just before the end of the HEAD tag"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1221() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Just before the end of the BODY tag"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1217(ByVal items As ListItemCollection)
        items.Add(Me.__BuildControl__control1218())
        items.Add(Me.__BuildControl__control1219())
        items.Add(Me.__BuildControl__control1220())
        items.Add(Me.__BuildControl__control1221())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTrackingCodePosition() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.TrackingCodePosition = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TrackingCodePosition"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control1217(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 255080, 583, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1222() As LiteralControl
        Dim literal As New LiteralControl("                        " & vbCrLf & "                    <br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 255663, 74, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControleditor() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.editor = ctrl
        ctrl.ID = "editor"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 255737, 38, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1223() As LiteralControl
        Dim literal As New LiteralControl("  " & vbCrLf & "                    <br />" & vbCrLf & "                    " & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 255775, 74, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUsageTrackingDIV() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.UsageTrackingDIV = ctrl
        ctrl.ID = "UsageTrackingDIV"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding: 10px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control1216())
        parser.AddParsedSubObject(Me.__BuildControlTrackingCodePosition())
        parser.AddParsedSubObject(Me.__BuildControl__control1222())
        parser.AddParsedSubObject(Me.__BuildControleditor())
        parser.AddParsedSubObject(Me.__BuildControl__control1223())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 254551, 1304, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1224() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 255855, 18, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUsageTrackingPage() As RadPageView
        Dim ctrl As New RadPageView()
        Me.UsageTrackingPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UsageTrackingPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control1215())
        parser.AddParsedSubObject(Me.__BuildControlUsageTrackingDIV())
        parser.AddParsedSubObject(Me.__BuildControl__control1224())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 254470, 1425, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1225() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Usage Tracking Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 255895, 138, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1226() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    User Acceptance Policies can be applied globally to all Users of Passwordstate. Please specify appropriate options below:" & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                    <table cellpadding=""0"" cellspacing = ""0"" border = ""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 350px;"">" & vbCrLf & "                        User Acceptance Policy Option<span class=""requiredField"">*</span>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 256082, 528, True})
        Return literal
    End Function

End Class
End Namespace
