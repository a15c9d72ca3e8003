Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control496() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122105, 56, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control497() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122211, 58, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control498() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122319, 54, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control499() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122423, 56, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control500() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122529, 54, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control501() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122633, 60, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control502() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122743, 58, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control503() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122851, 52, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control504() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122953, 54, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control505() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123057, 54, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control485(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control486()
        __ctrl.Add(__ctrl2)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control487()
        __ctrl.Add(__ctrl6)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control488()
        __ctrl.Add(__ctrl8)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control489()
        __ctrl.Add(__ctrl10)

        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control490()
        __ctrl.Add(__ctrl13)

        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control491()
        __ctrl.Add(__ctrl12)

        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control492()
        __ctrl.Add(__ctrl9)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control493()
        __ctrl.Add(__ctrl7)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control494()
        __ctrl.Add(__ctrl5)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control495()
        __ctrl.Add(__ctrl1)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control496()
        __ctrl.Add(__ctrl4)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control497()
        __ctrl.Add(__ctrl3)

        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control498()
        __ctrl.Add(__ctrl11)

        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control499()
        __ctrl.Add(__ctrl15)

        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control500()
        __ctrl.Add(__ctrl22)

        Dim __ctrl31 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control501()
        __ctrl.Add(__ctrl31)

        Dim __ctrl24 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control502()
        __ctrl.Add(__ctrl24)

        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control503()
        __ctrl.Add(__ctrl20)

        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control504()
        __ctrl.Add(__ctrl17)

        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control505()
        __ctrl.Add(__ctrl14)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBaseColorPalette() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.BaseColorPalette = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BaseColorPalette"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False

        __BuildControl__control485(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120818, 2411, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control506() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <strong>Base Color:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123229, 166, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBasePalettePreview() As Telerik.Web.UI.RadColorPicker
        Dim __ctrl As Telerik.Web.UI.RadColorPicker

        __ctrl = New Telerik.Web.UI.RadColorPicker
        Me.BasePalettePreview = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BasePalettePreview"
        __ctrl.EnableCustomColor = True
        __ctrl.Skin = "Metro"
        __ctrl.Preset = CType(7, Telerik.Web.UI.ColorPreset)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123395, 194, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control507() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123589, 46, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBaseColorPalettePanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Telerik.Web.UI.RadAjaxPanel
        Me.BaseColorPalettePanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BaseColorPalettePanel"

        Dim __ctrl2 As System.Web.UI.LiteralControl = __BuildControl__control484()

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBox = __BuildControlBaseColorPalette()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control506()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl0 As Telerik.Web.UI.RadColorPicker = __BuildControlBasePalettePreview()
        __parser.AddParsedSubObject(__ctrl0)

        Dim __ctrl6 As System.Web.UI.LiteralControl = __BuildControl__control507()
        __parser.AddParsedSubObject(__ctrl6)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120708, 2950, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control508() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td style=""vertical-align: top; width: 10px;""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                     ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123658, 286, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage11() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image
        Me.Image11 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image11"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123944, 100, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("&nbsp;Default color is #0080af." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td style=""vertical-align: top; width: 10px""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <fieldset style=""width: 360px; height: 330px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <legend class=""title"">Page Background Color</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Please select the Page Background Color to use throughout Passwordstate.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <table style=""border: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <strong>Color Palette</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124044, 1060, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control510() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125174, 54, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control512() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Apex"
        __ctrl.Value = "Apex"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125481, 52, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control513() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Aspect"
        __ctrl.Value = "Aspect"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125591, 56, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control514() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125705, 54, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control515() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125817, 62, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control516() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125937, 56, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control517() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126051, 52, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control518() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126161, 58, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control519() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126277, 56, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control520() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126391, 54, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control521() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126503, 56, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control522() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126617, 56, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control523() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126731, 58, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control524() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126847, 54, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control525() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126959, 56, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control526() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127073, 54, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control527() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127185, 60, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control528() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127303, 58, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control529() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127419, 52, False})

        Return __ctrl
    End Function

End Class
End Namespace
