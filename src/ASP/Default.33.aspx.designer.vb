Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlPasswordResetPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordResetPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        Me.PasswordResetPage = New Global.Telerik.Web.UI.RadPageView

        __ctrl = Me.PasswordResetPage

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetPage"
        Dim __ctrl__control1143 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1143 = Me.__BuildControl__control1143

        __parser.AddParsedSubObject(__ctrl__control1143)

        Dim __ctrl__control1144 As Global.System.Web.UI.WebControls.RadioButtonList
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1144 = Me.__BuildControlValidateADPasswordsInSync

        __parser.AddParsedSubObject(__ctrl__control1144)

        Dim __ctrl__control1145 As Global.System.Web.UI.LiteralControl
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1145 = Me.__BuildControl__control1147

        __parser.AddParsedSubObject(__ctrl__control1145)

        Dim __ctrl__control1146 As Global.System.Web.UI.WebControls.RadioButtonList
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1146 = Me.__BuildControlAllowADActions

        __parser.AddParsedSubObject(__ctrl__control1146)

        Dim __ctrl__control1148 As Global.System.Web.UI.LiteralControl
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1148 = Me.__BuildControl__control1151

        __parser.AddParsedSubObject(__ctrl__control1148)

        Dim __ctrl__control1149 As Global.System.Web.UI.WebControls.TextBox
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1149 = Me.__BuildControlDelayPasswordResetTasks

        __parser.AddParsedSubObject(__ctrl__control1149)

        Dim __ctrl__control1150 As Global.System.Web.UI.LiteralControl
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1150 = Me.__BuildControl__control1152

        __parser.AddParsedSubObject(__ctrl__control1150)

        Dim __ctrl__control1153 As Global.System.Web.UI.WebControls.CheckBoxList
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1153 = Me.__BuildControlAPREnabled

        __parser.AddParsedSubObject(__ctrl__control1153)

        Dim __ctrl__control1154 As Global.System.Web.UI.LiteralControl
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1154 = Me.__BuildControl__control1156

        __parser.AddParsedSubObject(__ctrl__control1154)

        Dim __ctrl__control1155 As Global.System.Web.UI.WebControls.TextBox
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1155 = Me.__BuildControlODPNETFolder

        __parser.AddParsedSubObject(__ctrl__control1155)

        Dim __ctrl__control1157 As Global.System.Web.UI.LiteralControl
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl__control1157 = Me.__BuildControl__control1157

        __parser.AddParsedSubObject(__ctrl__control1157)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 230018, 3894, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1158() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Password Reset Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Proxy & Syslog Servers Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 233912, 146, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1159() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                         <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <legend class=""title"">Syslog Server Details</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                             <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        If you would like to send all Audit log details to a Syslog server, please specify a Host Name and Port number below:<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        (Note: Specifying a syslog server for the first time will send all audit records to your syslog server)<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                         <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                Syslog Server :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 234115, 1092, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSyslogServer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogServer() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.SyslogServer = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.SyslogServer

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogServer"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 235207, 90, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1160() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                Port Number:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 235297, 504, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSyslogServerPort control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogServerPort() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.SyslogServerPort = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.SyslogServerPort

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogServerPort"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = "514"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 235801, 97, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1161() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        </tr><tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                Date Formatting:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 235898, 482, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSyslogDateFormat control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogDateFormat() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.SyslogDateFormat = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.SyslogDateFormat

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogDateFormat"
        __ctrl.MaxLength = 50
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236380, 93, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1162() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp; " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236473, 41, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSyslogFormatButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogFormatButton() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        Me.SyslogFormatButton = New Global.System.Web.UI.WebControls.ImageButton

        __ctrl = Me.SyslogFormatButton

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogFormatButton"
        __ctrl.ImageUrl = "~/images/black-sync-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.NotSet
        __ctrl.ToolTip = "Click to refresh date format example"
        __ctrl.CausesValidation = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: -2px")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236514, 216, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1163() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                <strong>")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236730, 88, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSysLogDateExample control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSysLogDateExample() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        Me.SysLogDateExample = New Global.System.Web.UI.WebControls.Label

        __ctrl = Me.SysLogDateExample

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SysLogDateExample"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236818, 61, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1164() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("</strong> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        </tr>                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                Protocol:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <td style=""height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 236879, 509, True})

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1166() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"
        __ctrl.Text = "UDP"

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1167() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"
        __ctrl.Text = "TCP"

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control1165(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control1166

        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control1167

        __ctrl.Add(listItem)

    End Sub

    '''<summary>
    '''__BuildControlSyslogUDP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogUDP() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        Me.SyslogUDP = New Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = Me.SyslogUDP

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogUDP"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: -8px;")

        Me.__BuildControl__control1165(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 237388, 330, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1168() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                             </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                         <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <legend class=""title"">Proxy Server Details</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                             <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                  If your organisation uses a proxy server to access the Internet, please specify the details below (used for checking for new builds of Passwordstate):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 237718, 649, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlImage17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage17() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Me.Image17 = New Global.System.Web.UI.WebControls.Image

        __ctrl = Me.Image17

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image17"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 238367, 100, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1169() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Note: If you have the account below stored in a Password List which also allows synchronizing of passwords into Active Directory or local Windows Servers, then the password below will also be updated when a synchronization occurs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                            Proxy Server :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 238467, 910, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlProxyServer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlProxyServer() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.ProxyServer = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.ProxyServer

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ProxyServer"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 239377, 89, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1170() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Format is ""ServerName:PortNumber""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                            User Name :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 239466, 657, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlProxyUserName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlProxyUserName() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.ProxyUserName = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.ProxyUserName

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ProxyUserName"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240123, 91, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1171() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(" Only specify UserName & Password if you need to authenticate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                            Password :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td style=""height: 25px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240214, 683, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlProxyPassword control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlProxyPassword() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.ProxyPassword = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.ProxyPassword

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ProxyPassword"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240897, 158, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1172() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 241055, 46, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlVisibilityButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVisibilityButton() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        Me.VisibilityButton = New Global.System.Web.UI.WebControls.ImageButton

        __ctrl = Me.VisibilityButton

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CType(101, Short)
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 241101, 196, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1173() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                       </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            <legend class=""title"">X-Forwarded-For Support</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                             <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                 When Passwordstate adds auditing data to the database, it records the IP Address of the client who initiated an action which triggered the audit event." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                 <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                 Passwordstate supports the ""X-Forwarded-For (XFF) HTTP header field"" for identifying the originating IP address of a client. If you use any form of Load Balancing, Firewalls or Proxy Server caching, you can configure the IP Address(es) of these trusted devices so the correct IP Address of the client is reported, instead of the IP Address of the Load Balancer/Proxy." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                 <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                 <strong>Note 1:</strong> You can specify ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168.2.254, or you can specify individual IP Addresses such as 192.168.1.50<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                 <strong>Note 2:</strong> Specify one IP Address or range per line<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                 <table cellpadding=""0"" cellspacing=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        <td valign=""top"" style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 241297, 1643, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlXForwardedAddresses control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlXForwardedAddresses() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        Me.XForwardedAddresses = New Global.System.Web.UI.WebControls.TextBox

        __ctrl = Me.XForwardedAddresses

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "XForwardedAddresses"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(1050, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 242940, 112, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control1174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1174() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 243052, 316, True})

        Return __ctrl

    End Function

End Class
End Namespace
