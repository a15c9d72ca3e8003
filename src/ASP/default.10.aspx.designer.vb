Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control296() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Passthrough AD Authentication"
            item.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73649, 74, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control297() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD Authentication"
            item.Value = "1"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73777, 69, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control298() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and Google Authenticator"
            item.Value = "2"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73900, 79, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control299() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and RSA SecurID Authentication"
            item.Value = "3"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74033, 85, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control300() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and ScramblePad Authentication"
            item.Value = "4"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74172, 85, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control301() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and Email Temporary Pin Code"
            item.Value = "9"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74311, 83, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control302() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and AuthAnvil Authentication"
            item.Value = "11"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74448, 84, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control303() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and Duo Authentication"
            item.Value = "13"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74586, 78, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control304() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and SafeNet Authentication"
            item.Value = "15"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74718, 82, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control305() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and One-Time Password"
            item.Value = "17"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74854, 77, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control306() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and RADIUS Authentication"
            item.Value = "20"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74985, 81, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control307() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Manual AD and YubiKey Authentication"
            item.Value = "22"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75120, 82, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control308() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Google Authenticator"
            item.Value = "5"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75256, 65, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control309() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "RSA SecurID Authentication"
            item.Value = "6"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75375, 71, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control310() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "ScramblePad Authentication"
            item.Value = "7"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75500, 71, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control311() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Email Temporary Pin Code"
            item.Value = "10"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75625, 70, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control312() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "AuthAnvil Authentication"
            item.Value = "12"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75749, 70, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control313() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Duo Authentication"
            item.Value = "14"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75873, 64, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control314() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "SafeNet Authentication"
            item.Value = "16"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75991, 68, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control315() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "One-Time Password"
            item.Value = "18"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 76113, 63, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control316() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Separate Password"
            item.Value = "8"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 76230, 62, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control317() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "SAML2 Authentication"
            item.Value = "19"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 76346, 66, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control318() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "RADIUS Authentication"
            item.Value = "21"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 76466, 67, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control319() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "YubiKey Authentication"
            item.Value = "23"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 76587, 68, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control295(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(Me.__BuildControl__control296())
            __ctrl.Add(Me.__BuildControl__control297())
            __ctrl.Add(Me.__BuildControl__control298())
            __ctrl.Add(Me.__BuildControl__control299())
            __ctrl.Add(Me.__BuildControl__control300())
            __ctrl.Add(Me.__BuildControl__control301())
            __ctrl.Add(Me.__BuildControl__control302())
            __ctrl.Add(Me.__BuildControl__control303())
            __ctrl.Add(Me.__BuildControl__control304())
            __ctrl.Add(Me.__BuildControl__control305())
            __ctrl.Add(Me.__BuildControl__control306())
            __ctrl.Add(Me.__BuildControl__control307())
            __ctrl.Add(Me.__BuildControl__control308())
            __ctrl.Add(Me.__BuildControl__control309())
            __ctrl.Add(Me.__BuildControl__control310())
            __ctrl.Add(Me.__BuildControl__control311())
            __ctrl.Add(Me.__BuildControl__control312())
            __ctrl.Add(Me.__BuildControl__control313())
            __ctrl.Add(Me.__BuildControl__control314())
            __ctrl.Add(Me.__BuildControl__control315())
            __ctrl.Add(Me.__BuildControl__control316())
            __ctrl.Add(Me.__BuildControl__control317())
            __ctrl.Add(Me.__BuildControl__control318())
            __ctrl.Add(Me.__BuildControl__control319())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
            Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
            Me.AuthenticationOption = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "AuthenticationOption"
            comboBox.Skin = "Metro"
            comboBox.CausesValidation = False
            comboBox.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            comboBox.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            CType(comboBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            Me.__BuildControl__control295(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 73380, 3405, False})
            Return comboBox
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control320() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                        <strong>If one of the Manual AD Authentication options are selected, auto-populate the UserID field based on the current logged in Active Directory account:</strong> (only possible if the Anonymous Authentication is disabled in IIS)" & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                         ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 76785, 571, True})
            Return literal
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control322() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control323() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control321(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control322())
            __ctrl.Add(Me.__BuildControl__control323())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAutoPopManualUserID() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
            Me.AutoPopManualUserID = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "AutoPopManualUserID"
            radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            Me.__BuildControl__control321(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 77356, 353, False})
            Return radioList
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control324() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If one of the Manual AD Authentication options are selected, show a 'Domains' dropdown list to form part of the UserName field:</strong><br />" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77709, 326, True})
            Return literal
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control326() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control327() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control325(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control326())
            __ctrl.Add(Me.__BuildControl__control327())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlShowDomainsLoginScreens() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
            Me.ShowDomainsLoginScreens = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "ShowDomainsLoginScreens"
            radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            Me.__BuildControl__control325(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 78035, 340, False})
            Return radioList
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control328() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the AD Integrated Authentication version of Passwordstate, and Passthrough Authentication is not selected, make the authentication a two-step process where the user first validates their AD Account, and then the additional Authentication option on the following screen:</strong><br />" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78375, 477, True})
            Return literal
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control330() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control331() As Global.System.Web.UI.WebControls.ListItem
            Dim item As New Global.System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control329(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control330())
            __ctrl.Add(Me.__BuildControl__control331())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlTwoStepADAuthentication() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
            Me.TwoStepADAuthentication = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "TwoStepADAuthentication"
            radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            Me.__BuildControl__control329(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 78852, 340, False})
            Return radioList
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control332() As Global.System.Web.UI.LiteralControl
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the AD Integrated Authentication version of Passwordstate, and only Windows Authentication is enabled in IIS, disable the UserID field on authentication screens so it cannot be changed:</strong><br />" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79192, 393, True})
            Return literal
        End Function

    End Class
End Namespace
