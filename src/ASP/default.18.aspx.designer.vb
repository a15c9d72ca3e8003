Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control547() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Show new build alerts to:</strong>&nbsp;" & vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 133003
        traceData(3) = 130
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control549() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "All Users of Passwordstate"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control550() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Only Security Administrators"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control548(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control549()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control550()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlShowNewBuildsTo() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ShowNewBuildsTo = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowNewBuildsTo"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control548(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 133133
        traceData(3) = 330
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control551() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                 </div>" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 133463
        traceData(3) = 79
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlCheckUpdatesPage() As RadPageView
        Dim ctrl As New RadPageView()
        CheckUpdatesPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CheckUpdatesPage"
        Dim headerLiteral As LiteralControl = __BuildControl__control541()
        Dim updatesCombo As RadComboBox
        Dim buildsLiteral As LiteralControl
        Dim buildsList As RadioButtonList
        Dim footerLiteral As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(headerLiteral)
        updatesCombo = __BuildControlCheckForNewUpdates()
        parser.AddParsedSubObject(updatesCombo)
        buildsLiteral = __BuildControl__control547()
        parser.AddParsedSubObject(buildsLiteral)
        buildsList = __BuildControlShowNewBuildsTo()
        parser.AddParsedSubObject(buildsList)
        footerLiteral = __BuildControl__control551()
        parser.AddParsedSubObject(footerLiteral)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 131633
        traceData(3) = 1931
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control552() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Check For Updates Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Email Options Tab -->" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 133564
        traceData(3) = 132
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control553() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    <strong>Send email alerts to Security Administrators (who have User Accounts role) for Failed Login Attempts</strong>&nbsp;(Applies to Web Site and Mobile Client authentication attempts):<br />" & vbCrLf & "                     ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 133754
        traceData(3) = 316
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control555() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control556() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control554(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control555()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control556()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlFailedLoginAttemptsAlert() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        FailedLoginAttemptsAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FailedLoginAttemptsAlert"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control554(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 134070
        traceData(3) = 281
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control557() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>With the Self Destruct Message feature, and Emailing Permalinks, send these emails via the Email Address of</strong>:<br />" & vbCrLf & "                     ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 134351
        traceData(3) = 234
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control559() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "The user who is logged into Passwordstate"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control560() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "The mailbox account settings you see below on this page"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control558(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control559()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control560()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlSendSelfDestructFromUser() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        SendSelfDestructFromUser = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SendSelfDestructFromUser"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control558(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 134585
        traceData(3) = 372
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control561() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Only send Failed Login Attempt email alerts to Security Administrators if the following conditions are met - set Failed Login Count to 0 to disable</strong> (disabling this option means every failed login attempt will send an email if the setting above is set to Yes):<br />" & vbCrLf & "                    <div style=""padding-top: 10px;"">" & vbCrLf & "                     ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 134957
        traceData(3) = 439
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlFailedLoginThresholdCount() As TextBox
        Dim ctrl As New TextBox()
        FailedLoginThresholdCount = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FailedLoginThresholdCount"
        ctrl.MaxLength = 4
        ctrl.Width = New Unit(30.0, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 135396
        traceData(3) = 100
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control562() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                     Failed Login Attempts, in the past" & vbCrLf & "                     ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 135496
        traceData(3) = 80
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlFailedLoginThresholdTime() As TextBox
        Dim ctrl As New TextBox()
        FailedLoginThresholdTime = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FailedLoginThresholdTime"
        ctrl.MaxLength = 4
        ctrl.Width = New Unit(30.0, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 135576
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control563() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                     Minute(s)" & vbCrLf & "                    </div>" & vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                     <strong>Alert Security Administrators if there are an excessive number of events (from a single user) for Viewing, Copying or Exporting Passwords. Alert if the following condition is met:</strong><br />" & vbCrLf & "                    <div style=""padding-top: 10px;"">" & vbCrLf & "                     ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 135675
        traceData(3) = 420
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlExcessiveEvents() As TextBox
        Dim ctrl As New TextBox()
        ExcessiveEvents = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExcessiveEvents"
        ctrl.MaxLength = 4
        ctrl.Width = New Unit(30.0, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 136095
        traceData(3) = 90
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control564() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                     Events are detected within" & vbCrLf & "                     ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 136185
        traceData(3) = 72
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlExcessiveMinutes() As TextBox
        Dim ctrl As New TextBox()
        ExcessiveMinutes = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExcessiveMinutes"
        ctrl.MaxLength = 4
        ctrl.Width = New Unit(30.0, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 136257
        traceData(3) = 91
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control565() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                     Minute(s)" & vbCrLf & "                    </div>" & vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & "                        " & vbCrLf & "                    <strong>When users 'Request Access' to Passwords or Password Lists, in addition to emailing the request to Password List Administrators, also email it to Security Administrators with the following roles:</strong>&nbsp;" & vbCrLf & "                    <br />" & vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 136348
        traceData(3) = 432
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control567() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Send To Any"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 136965
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control568() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 137099
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control569() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 137240
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control566(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = __BuildControl__control567()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = __BuildControl__control568()
        __ctrl.Add(secondItem)
        Dim thirdItem As RadComboBoxItem = __BuildControl__control569()
        __ctrl.Add(thirdItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlSendAccessRequestsToSecurityAdmins() As RadComboBox
        Dim ctrl As New RadComboBox()
        SendAccessRequestsToSecurityAdmins = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SendAccessRequestsToSecurityAdmins"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(225.0, UnitType.Pixel)
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control566(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 136780
        traceData(3) = 642
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control570() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        " & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>When users 'Request Access' to Passwords or Password Lists, if there are no Administrators assigned to the Password List, email the request to Security Administrators with the following roles:</strong>&nbsp;" & vbCrLf & "                    <br />" & vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137422
        traceData(3) = 355
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control572() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 137948
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control573() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 138089
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control571(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = __BuildControl__control572()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = __BuildControl__control573()
        __ctrl.Add(secondItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlSendAccessRequestsTo() As RadComboBox
        Dim ctrl As New RadComboBox()
        SendAccessRequestsTo = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SendAccessRequestsTo"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(225.0, UnitType.Pixel)
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control571(ctrl.Items)
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 137777
        traceData(3) = 494
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control574() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Send email alerts to Security Administrators (with the following role) when passwords are exported:</strong>&nbsp;<br />" & vbCrLf & "                     ")
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 138271
        traceData(3) = 217
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control576() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Send Alerts"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 138667
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control577() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 138805
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control578() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 138950
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control575(ByVal __ctrl As RadComboBoxItemCollection)
        Dim firstItem As RadComboBoxItem = __BuildControl__control576()
        __ctrl.Add(firstItem)
        Dim secondItem As RadComboBoxItem = __BuildControl__control577()
        __ctrl.Add(secondItem)
        Dim thirdItem As RadComboBoxItem = __BuildControl__control578()
        __ctrl.Add(thirdItem)
    End Sub

End Class
End Namespace
