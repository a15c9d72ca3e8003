' Handles the postback events of a system settings admin page built on Telerik controls. The
' handlers mask and unmask secret text boxes, put freshly generated keys into fields, lock or
' unlock dependent controls, refresh palette previews, send a test email over SMTP, and post
' settings as JSON to the self-destruct message site. Helper methods join the checked
' authentication options, strip line breaks and check integer text. Handlers only change what the
' page shows; the alerts tell the user that generated keys still need the Save button. Session
' state supplies the recipient email address, the site URL and the FIPS mode setting.
Imports System.Net
Imports System.Net.Security
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page

#Region "Methods"

    ''' <summary>
    ''' Joins the Value of every checked item in HideAuthenticationOptions with colons and adds no
    ''' trailing colon. For example, checked values A, B and C give "A:B:C", a single checked value
    ''' A gives "A", and no checked items give an empty string.
    ''' </summary>
    Function GetBlockedAuthenticationOptions() As String

        Dim blockedOptions As New StringBuilder()
        ' count is the 1-based position of the current item, and comparing it with the total
        ' decides whether a separator follows.
        Dim count As Integer = 1
        Dim checkedOptions As IList(Of RadComboBoxItem) = HideAuthenticationOptions.CheckedItems

        If checkedOptions.Count <> 0 Then

            For Each authenticationOption As RadComboBoxItem In checkedOptions

                ' Only the last item, where count equals the total, is appended without a colon.
                If count <> checkedOptions.Count Then
                    blockedOptions.Append(authenticationOption.Value & ":")
                Else
                    blockedOptions.Append(authenticationOption.Value)
                End If

                count += 1

            Next

        End If

        Dim retVal As String = blockedOptions.ToString()

        Return retVal

    End Function

    Private Function ReplaceNewlines(blockOfText As String, replaceWith As String) As String

        ' CRLF pairs are replaced first so each pair becomes one replacement instead of two; for
        ' example "a\r\nb" with " " gives "a b", not "a  b", and lone LF or CR characters are
        ' handled afterwards.
        Dim retVal As String = blockOfText.Replace(vbCrLf, replaceWith).Replace(vbLf, replaceWith).Replace(vbCr, replaceWith)

        Return retVal

    End Function

#End Region

#Region "Control Events"

    ''' <summary>
    ''' Switches ProxyPassword between masked and plain display and swaps the button icon to match,
    ''' then returns focus to the field.
    ''' </summary>
    Protected Sub VisibilityButton_Click(sender As Object, e As System.Web.UI.ImageClickEventArgs) Handles VisibilityButton.Click
        If ProxyPassword.TextMode = TextBoxMode.SingleLine Then
            ProxyPassword.TextMode = TextBoxMode.Password
            VisibilityButton.ImageUrl = "~/images/zoomin.png"
            ' A TextBox in Password mode does not render its Text back to the browser, so the
            ' current value is copied into the value attribute to keep it in the field; both
            ' branches do this.
            ProxyPassword.Attributes.Add("value", ProxyPassword.Text)
            ProxyPassword.Focus()
        Else
            ProxyPassword.TextMode = TextBoxMode.SingleLine
            VisibilityButton.ImageUrl = "~/images/zoomout.png"
            ProxyPassword.Attributes.Add("value", ProxyPassword.Text)
            ProxyPassword.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sends a test message straight through SMTP using the server, port, TLS and credential values
    ''' currently on the page. The sender is the address in MB_SMTPAddress and the recipient is the
    ''' signed-in user's session email address.
    ''' </summary>
    Protected Sub TestButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TestButton.Click

        Dim FromEmailAddress As String = ""
        Dim UsernameForEmail As String = ""
        Dim ToEmailAddress As String = ""

        Try
            ' Without a session email address there is no recipient, so the user gets an alert and
            ' nothing is sent.
            If Session("EmailAddress") <> "" Then

                ' Need to set the FROM email address to whatever is specified on the page (could ve been the Mailbox account, or supplied in the email box
                FromEmailAddress = MB_SMTPAddress.Text

                ' Set the TO email address as that associated to the Passwordstate Administrator account testing email settings
                ToEmailAddress = Session("EmailAddress")

                Dim myMessage As Mail.MailMessage
                Dim SmtpMail As New Mail.SmtpClient
                ' SmtpClient.Timeout is in milliseconds, so 300000 allows five minutes for the
                ' send.
                SmtpMail.Timeout = 300000
                'sets the properties for sending the email
                SmtpMail.Host = EmailServer.Text
                ' The port text is converted implicitly, so non-numeric text throws and reaches
                ' the outer Catch as a general sending error.
                SmtpMail.Port = PortNumber.Text

                If MailTLS.SelectedValue = "True" Then
                    SmtpMail.EnableSsl = True
                End If

                If UseMailboxtoSend.SelectedValue = "True" Then
                    SmtpMail.UseDefaultCredentials = False
                    If DomainName.Text <> "" Then
                        SmtpMail.Credentials = New Net.NetworkCredential(DomainName.Text & "\" & UserName.Text, Password.Text)
                    Else
                        SmtpMail.Credentials = New Net.NetworkCredential(UserName.Text, Password.Text)
                    End If

                End If

                SmtpMail.DeliveryMethod = Mail.SmtpDeliveryMethod.Network

                myMessage = New Mail.MailMessage()
                myMessage.To.Clear()
                myMessage.IsBodyHtml = True
                myMessage.Subject = "Test Email from Passwordstate"
                Dim javaScript As String
                Dim msgTemplate As String = "<span style=""font-family: 'verdana','sans-serif'; font-size: 0.8em;"">Test email from Passwordstate.<br><br>"
                msgTemplate = msgTemplate & "If you have received this email, but are still not receiving other emails from Passwordstate as expected, you can check the following things:<br><br>"
                msgTemplate = msgTemplate & "1. Check to see if there are any 'Email Templates' disabled<br>"
                msgTemplate = msgTemplate & "2. Check to see if there are any disabled emails for 'Email Notification Groups'<br>"
                msgTemplate = msgTemplate & "3. Check to see if the user has disabled email notifications as per their 'Preferences'<br>"
                msgTemplate = msgTemplate & "4. Check with Application Event Log on your web server for any errors.<br><br><br>"
                msgTemplate = msgTemplate & "Note: This test does not add records to the QueuedEmail table as per normal operation - it sends directly from the web site. It is the Passwordstate Windows Service which checks for records in the QueuedEmail table once a minute, and sends them if any records are found."
                msgTemplate = msgTemplate & "</span>"


                ' MailAddress throws for an empty or malformed address, and that failure is also
                ' reported by the outer Catch.
                myMessage.From = New Mail.MailAddress(FromEmailAddress)
                myMessage.To.Add(New Mail.MailAddress(ToEmailAddress))
                myMessage.Body = msgTemplate

                ' Finally disposes the message and client whether or not Send throws; the
                ' exception still propagates, so the startup script below runs only after a
                ' successful send.
                Try
                    SmtpMail.Send(myMessage)
                Finally
                    myMessage.Dispose()

                    SmtpMail.Dispose()
                End Try

                ' Tells the client-side TestEmailSettings function that the test has completed.
                javaScript = "TestEmailSettings('Finished');"
                System.Web.UI.ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", javaScript.ToString(), True)

            Else
                RadAjaxManager1.Alert("Your account in Passwordstate does not have an email address associated with it. Please update your account details " & _
                                      "on the screen Administration -> Passwordstate Administration -> User Accounts, log off and then back on, and then try again.")
            End If


        Catch ex As Exception
            ' Every failure in building or sending the message ends here, and the alert carries
            ' the recipient address but not the exception detail.
            RadAjaxManager1.Alert("There is an issue sending emails from Passwordstate to your email address of '" & Session("EmailAddress") & "'. Please check your mail server settings and email address are correct." & _
                                  "\n\n")
        End Try

    End Sub

    ''' <summary>
    ''' Returns False and alerts when ScramblePadMinPinLength fails IsNumeric. errorMsg collects
    ''' messages ending in a literal backslash-n, which is passed on to the alert script.
    ''' </summary>
    Public Function ValidateScrambleDetails() As Boolean

        Dim retVal As Boolean = True
        Dim errorMsg As String = ""

        If Not IsNumeric(ScramblePadMinPinLength.Text) Then
            retVal = False
            errorMsg = "- Please enter a valid number for the ScramblePad Pin Length." & "\n"
        End If

        If errorMsg <> "" Then RadAjaxManager1.Alert(errorMsg)

        Return retVal

    End Function

    ''' <summary>
    ''' Accepts only an optional leading minus followed by one or more digits, so "-12" and "7" pass
    ''' while "1.5", "", "--3" and "3-" fail; the 0 or 1 returned converts to False or True.
    ''' </summary>
    Public Shared Function IsNumeric(ByVal strVal As String) As Boolean

        ' TestPattern1 finds any character other than a digit or minus, and TestPattern2 requires
        ' the whole string to have the signed-integer shape.
        Dim TestPattern1 As New Regex("[^0-9-]")
        Dim TestPattern2 As New Regex("^-[0-9]+$|^[0-9]+$")

        If TestPattern1.IsMatch(strVal) OrElse Not TestPattern2.IsMatch(strVal) Then
            Return 0
        Else
            Return 1
        End If

    End Function

    ''' <summary>
    ''' Fills APIKey from RandomPassword.Generate. The host, password generator and reporting key
    ''' buttons below pass the same argument list, so every key has one format, and nothing is
    ''' stored until the page is saved.
    ''' </summary>
    Protected Sub GenerateNewKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewKeyButton.Click

        Dim newPassword As String = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")
        APIKey.Text = newPassword

        RadAjaxManager1.Alert("Please remember to click the Save button to save this change.")

    End Sub

    ''' <summary>
    ''' A nonzero sync interval forces the hour and minute to "00" and locks them; an interval of
    ''' zero unlocks them so a time of day can be chosen.
    ''' </summary>
    Protected Sub ADSyncInterval_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles ADSyncInterval.SelectedIndexChanged

        If ADSyncInterval.SelectedValue <> 0 Then
            AD_HourRadComboBox.SelectedValue = "00"
            AD_MinuteRadComboBox.SelectedValue = "00"
            AD_HourRadComboBox.Enabled = False
            AD_MinuteRadComboBox.Enabled = False
        Else
            AD_HourRadComboBox.Enabled = True
            AD_MinuteRadComboBox.Enabled = True
        End If

    End Sub

    Protected Sub BaseColorPalette_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles BaseColorPalette.SelectedIndexChanged
        ' Enum.Parse needs the selected value to match a ColorPreset member name exactly, because
        ' the parse is case-sensitive and otherwise throws ArgumentException.
        BasePalettePreview.Preset = DirectCast([Enum].Parse(GetType(ColorPreset), BaseColorPalette.SelectedValue), ColorPreset)
    End Sub

    Protected Sub BackgroundColorPalette_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles BackgroundColorPalette.SelectedIndexChanged
        BackgroundPalettePreview.Preset = DirectCast([Enum].Parse(GetType(ColorPreset), BackgroundColorPalette.SelectedValue), ColorPreset)
    End Sub

    ''' <summary>
    ''' Works like VisibilityButton_Click but for DuoSecretKey, and it leaves focus where it was.
    ''' </summary>
    Protected Sub ToggleDuoSecretKeyButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles ToggleDuoSecretKeyButton.Click

        If DuoSecretKey.TextMode = TextBoxMode.SingleLine Then
            DuoSecretKey.TextMode = TextBoxMode.Password
            ToggleDuoSecretKeyButton.ImageUrl = "~/images/zoomin.png"
            DuoSecretKey.Attributes.Add("value", DuoSecretKey.Text)
        Else
            DuoSecretKey.TextMode = TextBoxMode.SingleLine
            ToggleDuoSecretKeyButton.ImageUrl = "~/images/zoomout.png"
            DuoSecretKey.Attributes.Add("value", DuoSecretKey.Text)
        End If

    End Sub

    Protected Sub GenerateNewHostsKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewHostsKeyButton.Click
        HostsAPIKey.Text = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        RadAjaxManager1.Alert("Please remember to click the Save button to save this change.")
    End Sub

    Protected Sub GenerateNewPGKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewPGKeyButton.Click
        PasswordGeneratorAPIKey.Text = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        RadAjaxManager1.Alert("Please remember to click the Save button to save this change.")
    End Sub

    Private Sub GenerateNewReportingAPIKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewReportingAPIKeyButton.Click
        ReportingAPIKey.Text = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")

        RadAjaxManager1.Alert("Please remember to click the Save button to save this change.")
    End Sub

    ''' <summary>
    ''' Turning ShowManageFolderPermissions off forces AllowPermissionProp to False and disables it;
    ''' turning it on only re-enables the control and keeps its current value.
    ''' </summary>
    Protected Sub ShowManageFolderPermissions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ShowManageFolderPermissions.SelectedIndexChanged
        If ShowManageFolderPermissions.SelectedValue = "False" Then
            AllowPermissionProp.SelectedValue = False
            AllowPermissionProp.Enabled = False
        Else
            AllowPermissionProp.Enabled = True
        End If
    End Sub

    Private Sub PreventPersonalGenerator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PreventPersonalGenerator.SelectedIndexChanged
        QueryPasswordGenerators(False)
    End Sub

    Private Sub SyslogFormatButton_Click(sender As Object, e As ImageClickEventArgs) Handles SyslogFormatButton.Click
        FormatSyslogDate()
    End Sub

    Protected Sub GenerateNewSelfDestructKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewSelfDestructKeyButton.Click
        ' Fills SelfDestructEncryptionKey with the hex text of a key from Crypto.GenerateKey;
        ' unlike the API key buttons, no save reminder is shown.
        SelfDestructEncryptionKey.Text = Passwordstate.Crypto.ToHexString(Passwordstate.Crypto.GenerateKey(31))
    End Sub

    ''' <summary>
    ''' Posts the chosen background image name, the CSS file and the session FIPS mode as JSON to
    ''' the self-destruct site's systemsetting endpoint. Returns True unless any step throws; in
    ''' that case it alerts with a message chosen from the error and returns False.
    ''' </summary>
    Public Function SendSystemSettingsToSelfDestructSite() As Boolean
        Dim returnValue As Boolean = True
        Dim settingsUrl As String = ""
        Dim imageName As String = ""
        Dim fipsSetting As String = CStr(Session("FIPSMode"))

        Const textJson As String = "text/json"
        Const postMethod As String = "POST"

        Try
            ' Both assignments change process-wide ServicePointManager state, so they also govern
            ' later outbound requests from this application. The callback accepts a certificate
            ' only when there are no policy errors.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ServicePointManager.ServerCertificateValidationCallback = Function(certSender, certificate, chain, policyErrors)
                                                                          Return policyErrors = SslPolicyErrors.None
                                                                      End Function

            imageName = GetSelfDestructImageName()

            ' An empty SelfDestructURL falls back to the site URL plus "/selfdestruct". Otherwise
            ' trailing slashes are trimmed, so "x/sd/" becomes "x/sd/api/systemsetting/" without a
            ' doubled slash.
            If SelfDestructURL.Text = "" Then
                settingsUrl = Session("SiteURL") & "/selfdestruct/api/systemsetting/"
            Else
                settingsUrl = SelfDestructURL.Text.TrimEnd("/"c) & "/api/systemsetting/"
            End If

            Dim settingsRequest As HttpWebRequest = CType(WebRequest.Create(settingsUrl), HttpWebRequest)
            settingsRequest.ContentType = textJson
            settingsRequest.Method = postMethod

            ' Disposing the writer closes the request stream, which must happen before GetResponse
            ' sends the request.
            Using writer = New System.IO.StreamWriter(settingsRequest.GetRequestStream())
                Dim serializer = New System.Web.Script.Serialization.JavaScriptSerializer()

                Dim json = serializer.Serialize(New With {.BackgroundImage = imageName, .CSSFile = SelfDestructCSSFile.SelectedValue, .FIPSMode = fipsSetting})

                writer.Write(json)
            End Using

            ' GetResponse throws a WebException for error statuses such as 401, so the Catch sees
            ' the status in the message text; on OK the response body is read and discarded.
            Dim settingsResponse As HttpWebResponse = CType(settingsRequest.GetResponse(), HttpWebResponse)

            If settingsResponse.StatusCode = HttpStatusCode.OK Then
                Using reader = New System.IO.StreamReader(settingsResponse.GetResponseStream())
                    Dim data = reader.ReadToEnd()
                End Using
            End If
        Catch ex As Exception
            returnValue = False

            Dim errorMessage As String = ""
            ' Removes the API path so the alert shows the site's base URL.
            settingsUrl = settingsUrl.Replace("/api/systemsetting", "")

            ' Checks the message text in order: "(401)" first, then "tls" in any case, and
            ' otherwise a generic message that includes the exception text.
            If ex.Message.ToString.Contains("(401)") Then
                errorMessage = "It appears the SelfDestruct folder is not configured as an Application in IIS. Please follow KB Article 'Configure Self Destruct IIS Application' in the User Manual under the Help menu."
            ElseIf ex.Message.ToString.ToLower.Contains("tls") Then
                errorMessage = "It appears TLS 1.2 is not enabled on your web server, which is possible on older Operating Systems. Please download the IIS Crypto tool, and enable " &
                               "TLS 1.2 on your web server."
            Else
                errorMessage = "There was an error communicating with the Self Destruct Message Site on the URL of '" & settingsUrl & "'. Please check the logs folder " &
                               "on the Self Destruct Site for more details. Error = " & ex.Message.ToString()
            End If

            RadAjaxManager1.Alert(errorMessage)
        End Try

        Return returnValue
    End Function

    ''' <summary>
    ''' Returns the file-name part of the ImageUrl of the RadImageGallery1 item whose index is in
    ''' BrandingImageIndex; for example "~/images/branding/logo.png" gives "logo.png", and
    ''' non-integer index text gives an empty string.
    ''' </summary>
    Public Function GetSelfDestructImageName() As String
        Dim iconArray As String()
        Dim retval As String = ""
        Dim iconItemIndex As Integer = 0
        Dim arrayLength As Integer
        Dim iconText As String = ""
        Dim iconName As String = ""

        If Integer.TryParse(BrandingImageIndex.Text, iconItemIndex) Then
            Dim iconItem As ImageGalleryItem = TryCast(RadImageGallery1.Items(iconItemIndex), ImageGalleryItem)
            iconText = iconItem.ImageUrl
        End If

        ' Splitting an empty string yields one empty element, so no parsed index leads to an empty
        ' result.
        iconArray = iconText.Split("/"c)

        arrayLength = iconArray.Count
        If arrayLength = 1 Then
            iconName = iconArray(0)
        Else
            iconName = iconArray(arrayLength - 1)
        End If

        retval = iconName

        Return retval
    End Function

    ''' <summary>
    ''' Works like ToggleDuoSecretKeyButton_Click, masking or unmasking YubicoSecretKey and keeping
    ''' its value in the field.
    ''' </summary>
    Private Sub ToggleYubikeySecretButton_Click(sender As Object, e As ImageClickEventArgs) Handles ToggleYubikeySecretButton.Click
        If YubicoSecretKey.TextMode = TextBoxMode.SingleLine Then
            YubicoSecretKey.TextMode = TextBoxMode.Password
            ToggleYubikeySecretButton.ImageUrl = "~/images/zoomin.png"
            YubicoSecretKey.Attributes.Add("value", YubicoSecretKey.Text)
        Else
            YubicoSecretKey.TextMode = TextBoxMode.SingleLine
            ToggleYubikeySecretButton.ImageUrl = "~/images/zoomout.png"
            YubicoSecretKey.Attributes.Add("value", YubicoSecretKey.Text)
        End If
    End Sub

    Private Sub SendSelfDestructMessagesButton_Click(sender As Object, e As EventArgs) Handles SendSelfDestructMessagesButton.Click
        ' Sends the user to the feature permissions page, with the feature name passed in the
        ' query string.
        Response.Redirect("/admin/featureaccess/featurepermissions.aspx?feature=Send Self Destruct Message Permissions")
    End Sub

#End Region

End Class
