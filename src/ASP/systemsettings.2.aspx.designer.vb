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
        Private Function __BuildControl__control530() As RadComboBoxItem
            Dim item As RadComboBoxItem = New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Urban"
            item.Value = "Urban"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127529, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control531() As RadComboBoxItem
            Dim item As RadComboBoxItem = New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Verve"
            item.Value = "Verve"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 127641, 54, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control511(ByVal __ctrl As RadComboBoxItemCollection)
            __ctrl.Add(__BuildControl__control512())
            __ctrl.Add(__BuildControl__control513())
            __ctrl.Add(__BuildControl__control514())
            __ctrl.Add(__BuildControl__control515())
            __ctrl.Add(__BuildControl__control516())
            __ctrl.Add(__BuildControl__control517())
            __ctrl.Add(__BuildControl__control518())
            __ctrl.Add(__BuildControl__control519())
            __ctrl.Add(__BuildControl__control520())
            __ctrl.Add(__BuildControl__control521())
            __ctrl.Add(__BuildControl__control522())
            __ctrl.Add(__BuildControl__control523())
            __ctrl.Add(__BuildControl__control524())
            __ctrl.Add(__BuildControl__control525())
            __ctrl.Add(__BuildControl__control526())
            __ctrl.Add(__BuildControl__control527())
            __ctrl.Add(__BuildControl__control528())
            __ctrl.Add(__BuildControl__control529())
            __ctrl.Add(__BuildControl__control530())
            __ctrl.Add(__BuildControl__control531())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlBackgroundColorPalette() As RadComboBox
            Dim combo As RadComboBox = New RadComboBox()
            BackgroundColorPalette = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "BackgroundColorPalette"
            combo.Skin = "Metro"
            combo.Width = New Unit(200.0R, UnitType.Pixel)
            combo.AutoPostBack = True
            combo.CausesValidation = False
            __BuildControl__control511(combo.Items)
            Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 125228, 2601, False})
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control532() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                <br /><br />" & vbCrLf & "                                                <strong>Page Background Color:</strong>" & vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127829, 201, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBackgroundPalettePreview() As RadColorPicker
            Dim picker As RadColorPicker = New RadColorPicker()
            BackgroundPalettePreview = picker
            picker.ApplyStyleSheetSkin(Me)
            picker.ID = "BackgroundPalettePreview"
            picker.EnableCustomColor = True
            picker.Skin = "Metro"
            picker.Preset = ColorPreset.Apex
            picker.Width = New Unit(200.0R, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {picker, Nothing, 128030, 208, False})
            Return picker
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control533() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128238, 54, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBackgroundColorPalettePanel() As RadAjaxPanel
            Dim panel As RadAjaxPanel = New RadAjaxPanel()
            BackgroundColorPalettePanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "BackgroundColorPalettePanel"
            Dim firstLiteral As LiteralControl = __BuildControl__control510()
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlBackgroundColorPalette())
            parser.AddParsedSubObject(__BuildControl__control532())
            parser.AddParsedSubObject(__BuildControlBackgroundPalettePreview())
            parser.AddParsedSubObject(__BuildControl__control533())
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 125104, 3211, False})
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control534() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""vertical-align: top; width: 10px;""></td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                     ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128315, 296, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage10() As WebControls.Image
            Dim img As WebControls.Image = New WebControls.Image()
            Image10 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image10"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = WebControls.ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 128611, 100, False})
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control535() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl("&nbsp;Note: It is recommended you use white or light background colors for better readability." & vbCrLf &
                "                                                </td>" & vbCrLf &
                "                                            </tr>" & vbCrLf &
                "                                        </table>" & vbCrLf &
                "                                    </fieldset>" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""vertical-align: top; width: 10px""></td>" & vbCrLf &
                "                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                    <fieldset style=""width: 340px; height: 330px;"">" & vbCrLf &
                "                                    <legend class=""title"">Custom CSS</legend>" & vbCrLf &
                "                                        If you would like to customize certain CSS for Passwordstate as well, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/App_Themes folder</strong>.<br /><br />" & vbCrLf &
                "                                        You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in Passwordstate." & vbCrLf &
                "                                       " & vbCrLf &
                "                                    </fieldset>" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                        </table>" & vbCrLf &
                "                        " & vbCrLf &
                "                         <br />" & vbCrLf &
                vbCrLf &
                "                        <fieldset style=""height: 100%;"">" & vbCrLf &
                "                        <legend class=""title"">Login Screen Background Image</legend>" & vbCrLf &
                "                                  Please select the background image you would like to show on the login screens in Passwordstate (gif, png, or jpg).                    " & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128711, 1720, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlClearBackgroundButton() As RadButton
            Dim button As RadButton = New RadButton()
            ClearBackgroundButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearBackgroundButton"
            button.Skin = "Metro"
            button.Text = "Clear Background"
            button.OnClientClicked = "clearBackgrounButtonPressed"
            button.CausesValidation = False
            button.AutoPostBack = False
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 130431, 250, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control536() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                             ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 130681, 33, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control537(ByVal __ctrl As AsyncUploadStrings)
            __ctrl.Select = "Upload Background"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlAsyncUpload4() As RadAsyncUpload
            Dim upload As RadAsyncUpload = New RadAsyncUpload()
            AsyncUpload4 = upload
            upload.ApplyStyleSheetSkin(Me)
            upload.ID = "AsyncUpload4"
            upload.Skin = "Metro"
            upload.OnClientFileUploadFailed = "onUploadFailed"
            upload.OnClientFileSelected = "onFileSelected"
            upload.OnClientFileUploaded = "onFileUploaded4"
            upload.OnClientFileUploadRemoved = "OnFileUploadRemoved4"
            upload.MaxFileInputsCount = 1
            upload.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
            upload.TemporaryFileExpiration = TimeSpan.Parse("00:05:00")
            upload.TargetFolder = "~/images/logos/"
            CType(upload, IAttributeAccessor).SetAttribute("style", "float: left;")
            __BuildControl__control537(upload.Localization)
            Me.__PageInspector_SetTraceData(New Object() {upload, Nothing, 130714, 525, False})
            Return upload
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control538() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131239, 72, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLoginScreenBackground() As HtmlImage
            Dim img As HtmlImage = New HtmlImage()
            LoginScreenBackground = img
            img.ID = "LoginScreenBackground"
            img.Src = ""
            CType(img, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
            Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 131311, 90, False})
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control539() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf & "                    </div>" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131401, 83, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBrandingPage() As RadPageView
            Dim page As RadPageView = New RadPageView()
            BrandingPage = page
            page.ApplyStyleSheetSkin(Me)
            page.ID = "BrandingPage"
            Dim firstLiteral As LiteralControl = __BuildControl__control455()
            Dim parser As IParserAccessor = page
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlShowBuilNoToAllUsers())
            parser.AddParsedSubObject(__BuildControl__control459())
            parser.AddParsedSubObject(__BuildControlPageTitle())
            parser.AddParsedSubObject(__BuildControl__control460())
            parser.AddParsedSubObject(__BuildControlHeaderColumnPadding())
            parser.AddParsedSubObject(__BuildControl__control461())
            parser.AddParsedSubObject(__BuildControlTitleLabel())
            parser.AddParsedSubObject(__BuildControl__control463())
            parser.AddParsedSubObject(__BuildControlLogoBaseColorDiv())
            parser.AddParsedSubObject(__BuildControl__control466())
            parser.AddParsedSubObject(__BuildControlRestoreLogoButton())
            parser.AddParsedSubObject(__BuildControl__control467())
            parser.AddParsedSubObject(__BuildControlAsyncUpload1())
            parser.AddParsedSubObject(__BuildControl__control469())
            parser.AddParsedSubObject(__BuildControlDialogTitle())
            parser.AddParsedSubObject(__BuildControl__control470())
            parser.AddParsedSubObject(__BuildControlDialogLabel())
            parser.AddParsedSubObject(__BuildControl__control472())
            parser.AddParsedSubObject(__BuildControlDialogLogo())
            parser.AddParsedSubObject(__BuildControl__control473())
            parser.AddParsedSubObject(__BuildControlRestoreDialogLogoButton())
            parser.AddParsedSubObject(__BuildControl__control474())
            parser.AddParsedSubObject(__BuildControlAsyncUpload2())
            parser.AddParsedSubObject(__BuildControl__control476())
            parser.AddParsedSubObject(__BuildControlMobileTitle())
            parser.AddParsedSubObject(__BuildControl__control477())
            parser.AddParsedSubObject(__BuildControlLabel4())
            parser.AddParsedSubObject(__BuildControl__control479())
            parser.AddParsedSubObject(__BuildControlMobileLogo())
            parser.AddParsedSubObject(__BuildControl__control480())
            parser.AddParsedSubObject(__BuildControlRestoreMobileLogoButton())
            parser.AddParsedSubObject(__BuildControl__control481())
            parser.AddParsedSubObject(__BuildControlAsyncUpload3())
            parser.AddParsedSubObject(__BuildControl__control483())
            parser.AddParsedSubObject(__BuildControlBaseColorPalettePanel())
            parser.AddParsedSubObject(__BuildControl__control508())
            parser.AddParsedSubObject(__BuildControlImage11())
            parser.AddParsedSubObject(__BuildControl__control509())
            parser.AddParsedSubObject(__BuildControlBackgroundColorPalettePanel())
            parser.AddParsedSubObject(__BuildControl__control534())
            parser.AddParsedSubObject(__BuildControlImage10())
            parser.AddParsedSubObject(__BuildControl__control535())
            parser.AddParsedSubObject(__BuildControlClearBackgroundButton())
            parser.AddParsedSubObject(__BuildControl__control536())
            parser.AddParsedSubObject(__BuildControlAsyncUpload4())
            parser.AddParsedSubObject(__BuildControl__control538())
            parser.AddParsedSubObject(__BuildControlLoginScreenBackground())
            parser.AddParsedSubObject(__BuildControl__control539())
            Me.__PageInspector_SetTraceData(New Object() {page, Nothing, 112375, 19131, False})
            Return page
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control540() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                <!-- End of Branding Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Check For Updates Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131506, 127, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control541() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf &
                "                    <div style=""padding: 10px;"">" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                    To check for new builds of Passwordstate, please select the appropriate options below, then click on the 'Save' button." & vbCrLf &
                "                    <br /><br />" & vbCrLf &
                "                    <strong>Note 1:</strong> If new builds are found, you will receive a new notofication in the Notification Centre.<br />" & vbCrLf &
                "                    <strong>Note 2:</strong>  If you want to manually check for any new builds, you can do this on the Backups and Upgrades screen, by clicking on the 'Upgrade Now' button." & vbCrLf &
                "                    <br /><br />" & vbCrLf &
                vbCrLf &
                "                    <strong>Check for new builds every:</strong>&nbsp;<br />" & vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131691, 720, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control543() As RadComboBoxItem
            Dim item As RadComboBoxItem = New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Do not check for new builds"
            item.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132588, 72, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control544() As RadComboBoxItem
            Dim item As RadComboBoxItem = New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Every 7 Days"
            item.Value = "7"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132690, 57, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control545() As RadComboBoxItem
            Dim item As RadComboBoxItem = New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Every 14 Days"
            item.Value = "14"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132777, 59, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control546() As RadComboBoxItem
            Dim item As RadComboBoxItem = New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Every 30 Days"
            item.Value = "30"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 132866, 59, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control542(ByVal __ctrl As RadComboBoxItemCollection)
            __ctrl.Add(__BuildControl__control543())
            __ctrl.Add(__BuildControl__control544())
            __ctrl.Add(__BuildControl__control545())
            __ctrl.Add(__BuildControl__control546())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckForNewUpdates() As RadComboBox
            Dim combo As RadComboBox = New RadComboBox()
            CheckForNewUpdates = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "CheckForNewUpdates"
            combo.Skin = "Metro"
            combo.Width = New Unit(225.0R, UnitType.Pixel)
            CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
            __BuildControl__control542(combo.Items)
            Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 132411, 592, False})
            Return combo
        End Function
    End Class
End Namespace
