Option Strict On
Option Explicit On

Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode>
    Private Function __BuildControlDuoAPIHostName() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        DuoAPIHostName = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "DuoAPIHostName"
        control.MaxLength = 100
        Dim box As TextBox = control
        Dim boxWidth As New Unit(300.0R, UnitType.Pixel)
        box.Width = boxWidth
        control.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 108155
        traceData(3) = 100
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control438() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                             <br /> " & vbCrLf & "                            <strong>Make the Duo Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 108255
        traceData(3) = 335
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control440() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control441() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control439(items As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control440()
        items.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control441()
        items.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlDuoUsernameReadOnly() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As New RadioButtonList()
        DuoUsernameReadOnly = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "DuoUsernameReadOnly"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control439(control.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 108590
        traceData(3) = 320
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control442() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                         </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">SafeNet Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Auto-populate the SafeNet UserName field for the user:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 108910
        traceData(3) = 510
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control444() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control445() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control443(items As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control444()
        items.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control445()
        items.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlSafeNetUsernameAutoPop() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As New RadioButtonList()
        SafeNetUsernameAutoPop = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "SafeNetUsernameAutoPop"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control443(control.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 109420
        traceData(3) = 323
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control446() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the SafeNet UserName field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 109743
        traceData(3) = 217
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control448() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control449() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control447(items As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control448()
        items.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control449()
        items.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlSafeNetUsernameReadOnly() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As New RadioButtonList()
        SafeNetUsernameReadOnly = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "SafeNetUsernameReadOnly"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control447(control.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 109960
        traceData(3) = 324
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control450() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Email Temporary Pin Code Settings</legend>" & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        Please specify appropriate settings below for when one of the Email Temporary Pin Code authentication options are used." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pin Code Length</strong>&nbsp;:&nbsp;" & vbCrLf & "                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 110284
        traceData(3) = 618
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlTempPinCodeLength() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        TempPinCodeLength = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "TempPinCodeLength"
        control.MaxLength = 100
        Dim box As TextBox = control
        Dim boxWidth As New Unit(70.0R, UnitType.Pixel)
        box.Width = boxWidth
        control.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 110902
        traceData(3) = 102
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control451() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pin Code Expires in Minutes(s)</strong>&nbsp;:&nbsp;" & vbCrLf & "                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 111004
        traceData(3) = 150
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlTempPinCodeExpires() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        TempPinCodeExpires = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "TempPinCodeExpires"
        control.MaxLength = 100
        Dim box As TextBox = control
        Dim boxWidth As New Unit(70.0R, UnitType.Pixel)
        box.Width = boxWidth
        control.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 111154
        traceData(3) = 103
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control452() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br />                   " & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">ScramblePad Pin Length</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            If you have chosen to use ScramblePad Authentication, please specify the minimum length of the Pin Number to be used." & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Minimum ScramblePad Pin Length</strong>&nbsp;:&nbsp;" & vbCrLf & "                            ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 111257
        traceData(3) = 659
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlScramblePadMinPinLength() As TextBox
        Dim result As TextBox
        Dim control As New TextBox()
        ScramblePadMinPinLength = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ScramblePadMinPinLength"
        control.MaxLength = 100
        Dim box As TextBox = control
        Dim boxWidth As New Unit(70.0R, UnitType.Pixel)
        box.Width = boxWidth
        control.Text = "4"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 111916
        traceData(3) = 109
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control453() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim control As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br />                   " & vbCrLf & vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 112025
        traceData(3) = 196
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function
End Class
End Namespace
