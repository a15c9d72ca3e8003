Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''Control __BuildControl__control146.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "45 Minutes"
        __ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43162, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control147.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "50 Minutes"
        __ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43280, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control148.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "55 Minutes"
        __ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43398, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control149.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "1 Hour"
        __ctrl.Value = "60"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43516, 52, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control150.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "2 Hours"
        __ctrl.Value = "120"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43630, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control151.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3 Hours"
        __ctrl.Value = "180"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43746, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control152.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "4 Hours"
        __ctrl.Value = "240"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43862, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control153.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5 Hours"
        __ctrl.Value = "300"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43978, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control154.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "6 Hours"
        __ctrl.Value = "360"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44094, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control155.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "7 Hours"
        __ctrl.Value = "420"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44210, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control156.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "8 Hours"
        __ctrl.Value = "480"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44326, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control157.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "9 Hours"
        __ctrl.Value = "540"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44442, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control158.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10 Hours"
        __ctrl.Value = "600"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44558, 55, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control159.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11 Hours"
        __ctrl.Value = "660"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44675, 55, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control160.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12 Hours"
        __ctrl.Value = "720"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44792, 55, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control161.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13 Hours"
        __ctrl.Value = "780"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44909, 55, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control162.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14 Hours"
        __ctrl.Value = "840"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45026, 55, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control163.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15 Hours"
        __ctrl.Value = "900"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45143, 55, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control164.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "16 Hours"
        __ctrl.Value = "960"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45260, 55, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control165.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "17 Hours"
        __ctrl.Value = "1020"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45377, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control166.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "18 Hours"
        __ctrl.Value = "1080"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45495, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control167.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "19 Hours"
        __ctrl.Value = "1140"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45613, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control168.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20 Hours"
        __ctrl.Value = "1200"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45731, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control169.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "21 Hours"
        __ctrl.Value = "1260"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45849, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control170.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "22 Hours"
        __ctrl.Value = "1320"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 45967, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control171.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "23 Hours"
        __ctrl.Value = "1380"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46085, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control172.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.Text = "24 Hours"
        __ctrl.Value = "1440"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46203, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control136.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control136(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control137
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control138
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control139
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control140
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control141
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control142
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control143
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control144
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control145
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control146
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control147
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control148
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control149
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control150
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control151
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control152
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control153
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control154
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control155
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control156
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control157
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control158
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control159
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control160
        __ctrl.Add(__ctrl24)
        Dim __ctrl25 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control161
        __ctrl.Add(__ctrl25)
        Dim __ctrl26 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control162
        __ctrl.Add(__ctrl26)
        Dim __ctrl27 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control163
        __ctrl.Add(__ctrl27)
        Dim __ctrl28 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control164
        __ctrl.Add(__ctrl28)
        Dim __ctrl29 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control165
        __ctrl.Add(__ctrl29)
        Dim __ctrl30 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control166
        __ctrl.Add(__ctrl30)
        Dim __ctrl31 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control167
        __ctrl.Add(__ctrl31)
        Dim __ctrl32 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control168
        __ctrl.Add(__ctrl32)
        Dim __ctrl33 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control169
        __ctrl.Add(__ctrl33)
        Dim __ctrl34 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control170
        __ctrl.Add(__ctrl34)
        Dim __ctrl35 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control171
        __ctrl.Add(__ctrl35)
        Dim __ctrl36 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control172
        __ctrl.Add(__ctrl36)
    End Sub

    '''<summary>
    '''Control __BuildControlADSyncInterval.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlADSyncInterval() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.ADSyncInterval = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ADSyncInterval"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(180, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control136(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41852, 4549, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control173.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        </table>" & vbCrLf & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                                 " & vbCrLf & "                                 <br />" & vbCrLf & "                                   <strong>When synchronizing Security Groups, or querying the status of an AD User Account, pause for (x) seconds between consecutive calls to Active Directory</strong>:<br />" & vbCrLf & "                               ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46401, 597, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSecurityGroupSyncPause.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecurityGroupSyncPause() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.SecurityGroupSyncPause = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SecurityGroupSyncPause"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46998, 108, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control174.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(" (Setting to 0 will cause no pause)" & vbCrLf & "                                 </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47106, 215, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlActiveDirectoryOptionsPage.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlActiveDirectoryOptionsPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.ActiveDirectoryOptionsPage = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ActiveDirectoryOptionsPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control73
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlADSyncAutoAddUsers
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control77
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSyncADEnabledStatus
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control81
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSyncADDeleteStatus
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control86
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlADNoSecurityGroups
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control91
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSyncEmailAddress
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.LiteralControl = Me.__BuildControl__control95
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadComboBox = Me.__BuildControlAD_HourRadComboBox
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As System.Web.UI.LiteralControl = Me.__BuildControl__control121
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Telerik.Web.UI.RadComboBox = Me.__BuildControlAD_MinuteRadComboBox
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As System.Web.UI.LiteralControl = Me.__BuildControl__control135
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As Telerik.Web.UI.RadComboBox = Me.__BuildControlADSyncInterval
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As System.Web.UI.LiteralControl = Me.__BuildControl__control173
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As System.Web.UI.WebControls.TextBox = Me.__BuildControlSecurityGroupSyncPause
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As System.Web.UI.LiteralControl = Me.__BuildControl__control174
        __parser.AddParsedSubObject(__ctrl19)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31589, 15754, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control175.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Active Directory Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Allowed IP Address Ranges Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 47343, 151, True})
        Return __ctrl
    End Function

End Class
End Namespace
