Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control638() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Host Heartbeat Polling</legend>" & vbCrLf & "                        Each Host will be polled daily to check the online status, during the hours specified for the relevant Operating System. The polling hours per Operating System can be changed on the screen Administration -> Passwordstate Administration -> Host Types and Operating Systems." & vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <span style=""float: left;""><strong>If a Managed Host cannot be reached for &nbsp;")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 151058
        traceData(3) = 717
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlManagedHostOfflineDays() As TextBox
        Dim box As New TextBox()
        ManagedHostOfflineDays = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ManagedHostOfflineDays"
        box.Width = New Unit(50.0R, UnitType.Pixel)
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 151775
        traceData(3) = 120
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control639() As LiteralControl
        Dim literal As New LiteralControl(" Days in a row, then</strong></span>" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 151895
        traceData(3) = 62
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control641() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control642() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Set the Host to Unmanaged"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control643() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Delete the Host"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control640(ByVal __ctrl As ListItemCollection)
        Dim doNothingItem As ListItem = __BuildControl__control641()
        __ctrl.Add(doNothingItem)
        Dim unmanagedItem As ListItem = __BuildControl__control642()
        __ctrl.Add(unmanagedItem)
        Dim deleteItem As ListItem = __BuildControl__control643()
        __ctrl.Add(deleteItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlManagedHostOfflineProcess() As RadioButtonList
        Dim list As New RadioButtonList()
        ManagedHostOfflineProcess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ManagedHostOfflineProcess"
        list.RepeatDirection = RepeatDirection.Horizontal
        list.CausesValidation = False
        list.AutoPostBack = True
        CType(list, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control640(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 151957
        traceData(3) = 471
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control644() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <span style=""float: left;""><strong>If an Unmanaged Host cannot be reached for &nbsp;")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 152428
        traceData(3) = 152
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUnmanagedHostOfflineDays() As TextBox
        Dim box As New TextBox()
        UnmanagedHostOfflineDays = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "UnmanagedHostOfflineDays"
        box.Width = New Unit(50.0R, UnitType.Pixel)
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 152580
        traceData(3) = 122
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control645() As LiteralControl
        Dim literal As New LiteralControl(" Days in a row, then</strong></span>" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 152702
        traceData(3) = 62
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control647() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control648() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Delete the Host"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control646(ByVal __ctrl As ListItemCollection)
        Dim doNothingItem As ListItem = __BuildControl__control647()
        __ctrl.Add(doNothingItem)
        Dim deleteItem As ListItem = __BuildControl__control648()
        __ctrl.Add(deleteItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUnmanagedHostOfflineProcess() As RadioButtonList
        Dim list As New RadioButtonList()
        UnmanagedHostOfflineProcess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "UnmanagedHostOfflineProcess"
        list.RepeatDirection = RepeatDirection.Horizontal
        list.CausesValidation = False
        list.AutoPostBack = True
        CType(list, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control646(list.Items)
        Dim traceData(4) As Object
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 152764
        traceData(3) = 383
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control649() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Heartbeat Ping Test, use a Packet Size of ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 153147
        traceData(3) = 126
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPingPacketSize() As TextBox
        Dim box As New TextBox()
        PingPacketSize = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PingPacketSize"
        box.Width = New Unit(50.0R, UnitType.Pixel)
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 153273
        traceData(3) = 112
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control650() As LiteralControl
        Dim literal As New LiteralControl(" bytes</strong>" & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Heartbeat Ping Test, send ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 153385
        traceData(3) = 123
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHBPingRequests() As TextBox
        Dim box As New TextBox()
        HBPingRequests = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HBPingRequests"
        box.Width = New Unit(50.0R, UnitType.Pixel)
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 153508
        traceData(3) = 112
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control651() As LiteralControl
        Dim literal As New LiteralControl(" echo requests, with a timeout of ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 153620
        traceData(3) = 34
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHBPingTimeout() As TextBox
        Dim box As New TextBox()
        HBPingTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HBPingTimeout"
        box.Width = New Unit(50.0R, UnitType.Pixel)
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 153654
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control652() As LiteralControl
        Dim literal As New LiteralControl(" milliseconds</strong>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>For the Heartbeat Open Port Test, use a timeout of ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 153765
        traceData(3) = 145
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHBOpenPortTimeout() As TextBox
        Dim box As New TextBox()
        HBOpenPortTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HBOpenPortTimeout"
        box.Width = New Unit(50.0R, UnitType.Pixel)
        box.MaxLength = 100
        box.AutoPostBack = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 153910
        traceData(3) = 115
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control653() As LiteralControl
        Dim literal As New LiteralControl(" milliseconds</strong> (port test is only executed if ping test fails)" & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf & vbCrLf & "                        <br />" & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                        <legend class=""title"">Host Connectivity Timeout Settings</legend>" & vbCrLf & vbCrLf & "                        Specify timeout settings for the execution Discovery, Reset and Password Validation Scripts." & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Specify the timeout period for establishing a connection to the remote Host:</strong>&nbsp;")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 154025
        traceData(3) = 577
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOpenTimeout() As TextBox
        Dim box As New TextBox()
        OpenTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "OpenTimeout"
        box.MaxLength = 100
        box.Width = New Unit(100.0R, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 154602
        traceData(3) = 89
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control654() As LiteralControl
        Dim literal As New LiteralControl(" milliseconds" & vbCrLf & "                        <br />   <br />    " & vbCrLf & vbCrLf & "                        <strong>Specify the the maximum time that any operation can run:</strong>&nbsp;")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 154691
        traceData(3) = 165
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOperationTimeout() As TextBox
        Dim box As New TextBox()
        OperationTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "OperationTimeout"
        box.MaxLength = 100
        box.Width = New Unit(100.0R, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 154856
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control655() As LiteralControl
        Dim literal As New LiteralControl(" milliseconds" & vbCrLf & "                        <br /> " & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & "                                                             " & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 154950
        traceData(3) = 220
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsPage() As Telerik.Web.UI.RadPageView
        Dim page As New Telerik.Web.UI.RadPageView()
        HostsPage = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "HostsPage"
        Dim introLiteral As LiteralControl = __BuildControl__control629()
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(introLiteral)
        Dim virtualMachineList As RadioButtonList = __BuildControlVirtualMachineType()
        parser.AddParsedSubObject(virtualMachineList)
        Dim pollingLiteral As LiteralControl = __BuildControl__control638()
        parser.AddParsedSubObject(pollingLiteral)
        Dim managedDaysBox As TextBox = __BuildControlManagedHostOfflineDays()
        parser.AddParsedSubObject(managedDaysBox)
        Dim managedDaysLiteral As LiteralControl = __BuildControl__control639()
        parser.AddParsedSubObject(managedDaysLiteral)
        Dim managedProcessList As RadioButtonList = __BuildControlManagedHostOfflineProcess()
        parser.AddParsedSubObject(managedProcessList)
        Dim unmanagedLiteral As LiteralControl = __BuildControl__control644()
        parser.AddParsedSubObject(unmanagedLiteral)
        Dim unmanagedDaysBox As TextBox = __BuildControlUnmanagedHostOfflineDays()
        parser.AddParsedSubObject(unmanagedDaysBox)
        Dim unmanagedDaysLiteral As LiteralControl = __BuildControl__control645()
        parser.AddParsedSubObject(unmanagedDaysLiteral)
        Dim unmanagedProcessList As RadioButtonList = __BuildControlUnmanagedHostOfflineProcess()
        parser.AddParsedSubObject(unmanagedProcessList)
        Dim packetSizeLiteral As LiteralControl = __BuildControl__control649()
        parser.AddParsedSubObject(packetSizeLiteral)
        Dim packetSizeBox As TextBox = __BuildControlPingPacketSize()
        parser.AddParsedSubObject(packetSizeBox)
        Dim pingRequestsLiteral As LiteralControl = __BuildControl__control650()
        parser.AddParsedSubObject(pingRequestsLiteral)
        Dim pingRequestsBox As TextBox = __BuildControlHBPingRequests()
        parser.AddParsedSubObject(pingRequestsBox)
        Dim pingTimeoutLiteral As LiteralControl = __BuildControl__control651()
        parser.AddParsedSubObject(pingTimeoutLiteral)
        Dim pingTimeoutBox As TextBox = __BuildControlHBPingTimeout()
        parser.AddParsedSubObject(pingTimeoutBox)
        Dim openPortLiteral As LiteralControl = __BuildControl__control652()
        parser.AddParsedSubObject(openPortLiteral)
        Dim openPortBox As TextBox = __BuildControlHBOpenPortTimeout()
        parser.AddParsedSubObject(openPortBox)
        Dim connectivityLiteral As LiteralControl = __BuildControl__control653()
        parser.AddParsedSubObject(connectivityLiteral)
        Dim openTimeoutBox As TextBox = __BuildControlOpenTimeout()
        parser.AddParsedSubObject(openTimeoutBox)
        Dim operationLiteral As LiteralControl = __BuildControl__control654()
        parser.AddParsedSubObject(operationLiteral)
        Dim operationTimeoutBox As TextBox = __BuildControlOperationTimeout()
        parser.AddParsedSubObject(operationTimeoutBox)
        Dim closingLiteral As LiteralControl = __BuildControl__control655()
        parser.AddParsedSubObject(closingLiteral)
        Dim traceData(4) As Object
        traceData(0) = page
        traceData(1) = Nothing
        traceData(2) = 149681
        traceData(3) = 5511
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return page
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control656() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 155192
        traceData(3) = 120
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control657() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                       <br />" & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""tdStyle"">Default Locale (Date Format)<span class=""requiredField"">*</span></td>" & vbCrLf & "                            <td class=""tdStyle"">:&nbsp;</td>" & vbCrLf & "                            <td class=""tdStyle"">" & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 155371
        traceData(3) = 454
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As Telerik.Web.UI.RadComboBox
        Dim combo As New Telerik.Web.UI.RadComboBox()
        LocaleComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "LocaleComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(420.0R, UnitType.Pixel)
        combo.MaxHeight = New Unit(300.0R, UnitType.Pixel)
        combo.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
        Dim traceData(4) As Object
        traceData(0) = combo
        traceData(1) = Nothing
        traceData(2) = 155825
        traceData(3) = 140
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control658() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""tdStyle"">Inactivity Time Out (mins)<span class=""requiredField"">*</span></td>" & vbCrLf & "                            <td class=""tdStyle"">:&nbsp;</td>" & vbCrLf & "                            <td class=""tdStyle"">" & vbCrLf & "                                ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 155965
        traceData(3) = 359
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlInactivityTimeout() As TextBox
        Dim box As New TextBox()
        InactivityTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "InactivityTimeout"
        box.MaxLength = 100
        box.Width = New Unit(130.0R, UnitType.Pixel)
        box.Text = "0"
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 156324
        traceData(3) = 96
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control659() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>Specify the Base URL for your site, which is used within the body of emails, permalinks, etc:</strong><br />" & vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 156420
        traceData(3) = 308
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSiteURL() As TextBox
        Dim box As New TextBox()
        SiteURL = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SiteURL"
        box.MaxLength = 200
        box.Width = New Unit(420.0R, UnitType.Pixel)
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 156728
        traceData(3) = 85
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

End Class
End Namespace
