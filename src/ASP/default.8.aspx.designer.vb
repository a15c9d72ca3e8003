Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "           " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Password Generator API Key</legend>" & vbCrLf &
            "                             By creating a Password Generator API Key below, you can generate random passwords via the API. A separate API Key is used for this purpose, so the API Key above which allows full access for making changes to password records, does not need to be given out just for the purpose of generating random passwords. <br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 61000, 1023, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        Me.Label3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label3"

        __ctrl.Text = "API Key"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62023, 65, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62088, 112, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorAPIKey() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox()

        Me.PasswordGeneratorAPIKey = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PasswordGeneratorAPIKey"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62200, 85, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                                        "

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62285, 42, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = "Generate New Key"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62405, 16, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewPGKeyButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        Me.GenerateNewPGKeyButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenerateNewPGKeyButton"

        __ctrl.CssClass = "stLink2"

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control240

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62327, 111, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "    " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Reporting API Key</legend>" & vbCrLf &
            "                             A Reporting API Key is required for the reports on the screen Administration -> Passwordstate Administration -> Reporting to function, and if you would also like to execute any reports from withing your own external scripting environment.<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 62438, 940, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        Me.Label5 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label5"

        __ctrl.Text = "API Key"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63378, 65, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63443, 112, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlReportingAPIKey() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox()

        Me.ReportingAPIKey = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ReportingAPIKey"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63555, 77, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                                        "

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63632, 42, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = "Generate New Key"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63762, 16, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewReportingAPIKeyButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        Me.GenerateNewReportingAPIKeyButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenerateNewReportingAPIKeyButton"

        __ctrl.CssClass = "stLink2"

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control244

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63674, 121, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it. Clearing this key will prevent the reporting screen from functioning." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                "

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 63795, 475, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIKeyPage() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView()

        Me.APIKeyPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "APIKeyPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control208

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList

        __ctrl2 = Me.__BuildControlAllowPreventAuditing

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control212

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.RadioButtonList

        __ctrl4 = Me.__BuildControlShowAPIToggleAdmins

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control216

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.RadioButtonList

        __ctrl6 = Me.__BuildControlAnonAPIAllowed

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control220

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.WebControls.Label

        __ctrl8 = Me.__BuildControlLabel2

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control221

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.WebControls.TextBox

        __ctrl10 = Me.__BuildControlAPIKey

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control222

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.WebControls.LinkButton

        __ctrl12 = Me.__BuildControlGenerateNewKeyButton

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl

        __ctrl13 = Me.__BuildControl__control224

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.WebControls.RadioButtonList

        __ctrl14 = Me.__BuildControlPreventAPIKeyQS

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl

        __ctrl15 = Me.__BuildControl__control228

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.WebControls.ImageButton

        __ctrl16 = Me.__BuildControlImg1

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl

        __ctrl17 = Me.__BuildControl__control229

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As System.Web.UI.WebControls.RadioButtonList

        __ctrl18 = Me.__BuildControlWinAPIAllowed

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl

        __ctrl19 = Me.__BuildControl__control233

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As System.Web.UI.WebControls.Label

        __ctrl20 = Me.__BuildControlLabel1

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.LiteralControl

        __ctrl21 = Me.__BuildControl__control234

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As System.Web.UI.WebControls.TextBox

        __ctrl22 = Me.__BuildControlHostsAPIKey

        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As System.Web.UI.LiteralControl

        __ctrl23 = Me.__BuildControl__control235

        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As System.Web.UI.WebControls.LinkButton

        __ctrl24 = Me.__BuildControlGenerateNewHostsKeyButton

        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As System.Web.UI.LiteralControl

        __ctrl25 = Me.__BuildControl__control237

        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As System.Web.UI.WebControls.Label

        __ctrl26 = Me.__BuildControlLabel3

        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As System.Web.UI.LiteralControl

        __ctrl27 = Me.__BuildControl__control238

        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As System.Web.UI.WebControls.TextBox

        __ctrl28 = Me.__BuildControlPasswordGeneratorAPIKey

        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As System.Web.UI.LiteralControl

        __ctrl29 = Me.__BuildControl__control239

        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As System.Web.UI.WebControls.LinkButton

        __ctrl30 = Me.__BuildControlGenerateNewPGKeyButton

        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As System.Web.UI.LiteralControl

        __ctrl31 = Me.__BuildControl__control241

        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As System.Web.UI.WebControls.Label

        __ctrl32 = Me.__BuildControlLabel5

        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As System.Web.UI.LiteralControl

        __ctrl33 = Me.__BuildControl__control242

        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As System.Web.UI.WebControls.TextBox

        __ctrl34 = Me.__BuildControlReportingAPIKey

        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As System.Web.UI.LiteralControl

        __ctrl35 = Me.__BuildControl__control243

        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As System.Web.UI.WebControls.LinkButton

        __ctrl36 = Me.__BuildControlGenerateNewReportingAPIKeyButton

        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As System.Web.UI.LiteralControl

        __ctrl37 = Me.__BuildControl__control245

        __parser.AddParsedSubObject(__ctrl37)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 54846, 9446, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                <!-- End of API Tab -->" & vbCrLf & vbCrLf &
            "                 <!-- Beginning of Auditing Data Tab -->" & vbCrLf &
            "                "

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64292, 119, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    Please specify appropriate settings below for archiving Auditing data into the AuditingArchive table - by keeping the number of rows in the main Auditing table to a reasonable level, will help with performance of the User Interface." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                     " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Auditing Archive Settings</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                            <strong>Specify the maximum number of rows you would like to keep in the Auditing table - any quantity of records exceeding this, will be moved to the AuditingArchive table.</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            "

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 64465, 870, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuditArchiveActiveRows() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox()

        Me.AuditArchiveActiveRows = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AuditArchiveActiveRows"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(325, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 65335, 84, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = "&nbsp;(setting to 0 will disable any archiving)" & vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            " & vbCrLf &
            "                            <strong>Archive API Auditing data daily, regardless of the number of 'active' records specified above:</strong>&nbsp;<br />" & vbCrLf &
            "                            "

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 65419, 304, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "False"

        __ctrl.Text = "No"

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control249(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control250

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control251

        __ctrl.Add(__ctrl2)

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuditArchiveAPI() As System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As System.Web.UI.WebControls.RadioButtonList

        __ctrl = New System.Web.UI.WebControls.RadioButtonList()

        Me.AuditArchiveAPI = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AuditArchiveAPI"

        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control249(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 65723, 296, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()

        __ctrl.Text = vbCrLf & vbCrLf & "                            <br />" & vbCrLf &
            "                                             " & vbCrLf &
            "                            " & vbCrLf &
            "                            <table>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""middle"">" & vbCrLf &
            "                                        <strong>Specify what time of data the archiving occurs:</strong><br />" & vbCrLf &
            "                                        <table>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    "

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 66019, 596, True)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "00"

        __ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 66886, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "01"

        __ctrl.Value = "01"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 66992, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "02"

        __ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67098, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "03"

        __ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67204, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "04"

        __ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67310, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "05"

        __ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67416, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "06"

        __ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67522, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "07"

        __ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67628, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "08"

        __ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67734, 48, False)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "09"

        __ctrl.Value = "09"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67840, 48, False)

        Return __ctrl

    End Function

End Class
End Namespace
