Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1113() As ListItem
        Dim ctrl As New ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1111(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control1112()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control1113()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGuestCanCreatePasswords() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        GuestCanCreatePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "GuestCanCreatePasswords"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1111(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 223421, 308, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1114() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to create password records when they only have View permissions to the Password List:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 223729, 240, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1116() As ListItem
        Dim ctrl As New ListItem()
        ctrl.Value = "True"
        ctrl.Selected = True
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1117() As ListItem
        Dim ctrl As New ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1115(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control1116()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control1117()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlViewCanCreatePasswords() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ViewCanCreatePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "ViewCanCreatePasswords"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1115(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 223969, 307, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1118() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                                           " & vbCrLf & "                        <strong>Automatically hide visible passwords based on the following conditions (in seconds):</strong>&nbsp;<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 224276, 250, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1120() As ListItem
        Dim ctrl As New ListItem()
        ctrl.Value = "T"
        ctrl.Selected = True
        ctrl.Text = "Set Time"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1121() As ListItem
        Dim ctrl As New ListItem()
        ctrl.Value = "C"
        ctrl.Text = "Password Complexity"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1122() As ListItem
        Dim ctrl As New ListItem()
        ctrl.Value = "L"
        ctrl.Text = "Password Length"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1119(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control1120()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control1121()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control1122()
        __ctrl.Add(item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidePasswordsRadioButton() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        HidePasswordsRadioButton = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "HidePasswordsRadioButton"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "showHidePasswordsOptions();")
        __BuildControl__control1119(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 224526, 447, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1123() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 224973, 28, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1124() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 225097, 30, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoHidePasswords() As TextBox
        Dim ctrl As New TextBox()
        AutoHidePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "AutoHidePasswords"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(150.0R, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 225127, 120, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1125() As LiteralControl
        Dim ctrl As New LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 225247, 52, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_SetTime() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        HP_SetTime = ctrl
        ctrl.ID = "HP_SetTime"
        ctrl.Visible = True
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px;")
        Dim literal1 As LiteralControl = __BuildControl__control1124()
        Dim textBox1 As TextBox
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        textBox1 = __BuildControlAutoHidePasswords()
        parser.AddParsedSubObject(textBox1)
        literal2 = __BuildControl__control1125()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 225001, 304, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1126() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 225305, 28, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1127() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Very Poor</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Weak</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Average</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Strong</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Excellent</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 225432, 749, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVeryPoorComplexity() As TextBox
        Dim ctrl As New TextBox()
        VeryPoorComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "VeryPoorComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226181, 95, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1128() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226276, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlWeakComplexity() As TextBox
        Dim ctrl As New TextBox()
        WeakComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "WeakComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226323, 91, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1129() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226414, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAverageComplexity() As TextBox
        Dim ctrl As New TextBox()
        AverageComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "AverageComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226461, 94, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1130() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226555, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrongComplexity() As TextBox
        Dim ctrl As New TextBox()
        StrongComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "StrongComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226602, 93, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1131() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226695, 47, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExcellentComplexity() As TextBox
        Dim ctrl As New TextBox()
        ExcellentComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "ExcellentComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226742, 96, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1132() As LiteralControl
        Dim ctrl As New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226838, 108, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_Complexity() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        HP_Complexity = ctrl
        ctrl.ID = "HP_Complexity"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
        Dim literal1 As LiteralControl = __BuildControl__control1127()
        Dim excellentBox As TextBox
        Dim literalEnd As LiteralControl
        Dim veryPoorBox As TextBox
        Dim literal2 As LiteralControl
        Dim weakBox As TextBox
        Dim literal3 As LiteralControl
        Dim averageBox As TextBox
        Dim literal4 As LiteralControl
        Dim strongBox As TextBox
        Dim literal5 As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1)
        veryPoorBox = __BuildControlVeryPoorComplexity()
        parser.AddParsedSubObject(veryPoorBox)
        literal2 = __BuildControl__control1128()
        parser.AddParsedSubObject(literal2)
        weakBox = __BuildControlWeakComplexity()
        parser.AddParsedSubObject(weakBox)
        literal3 = __BuildControl__control1129()
        parser.AddParsedSubObject(literal3)
        averageBox = __BuildControlAverageComplexity()
        parser.AddParsedSubObject(averageBox)
        literal4 = __BuildControl__control1130()
        parser.AddParsedSubObject(literal4)
        strongBox = __BuildControlStrongComplexity()
        parser.AddParsedSubObject(strongBox)
        literal5 = __BuildControl__control1131()
        parser.AddParsedSubObject(literal5)
        excellentBox = __BuildControlExcellentComplexity()
        parser.AddParsedSubObject(excellentBox)
        literalEnd = __BuildControl__control1132()
        parser.AddParsedSubObject(literalEnd)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 225333, 1619, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1133() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 226952, 28, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1134() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 1</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 2</td>" & vbCrLf & "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 3</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""top"">" & vbCrLf & "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 227075, 741, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue1() As TextBox
        Dim ctrl As New TextBox()
        LengthValue1 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "LengthValue1"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 227816, 103, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1135() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 227919, 175, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHideIn1() As TextBox
        Dim ctrl As New TextBox()
        HideIn1 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "HideIn1"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 228094, 98, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1136() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td valign=""top"">" & vbCrLf & "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 228192, 323, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue2() As TextBox
        Dim ctrl As New TextBox()
        LengthValue2 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "LengthValue2"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 228515, 103, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1137() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 228618, 175, True})
        Return ctrl
    End Function

End Class
End Namespace
