' Saves the system settings form: it checks the policy text length and the scramble pad details,
' turns the form's controls into the values the settings store expects, and writes them. Check
' lists become colon-joined True/False strings in item order, and multi-line IP lists become comma
' lists. Logos and the background image are only stored when their hidden "Changed" flag reads
' "True", and each flag is reset to "False" once handled. The order is uploads, then side effects
' that compare the new values with Session copies, then SystemSetting.UpdateSystemSettings, the
' tracking code and the self destruct site. Only when that last step succeeds does the page get
' the SystemSettingsSaved script, carrying the Redirect flag.
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Drawing
Imports Passwordstate

Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page
    
#Region " Methods "

#Region " Save System Settings "

    Public Sub SaveSystemSettings(ByVal Redirect As Boolean)

        Dim strProxyServer As String = ""
        Dim strAllowedIPRanges As String = ""
        Dim strAPIAllowedIPRanges As String = ""
        Dim strEmergencyAllowedIPRanges As String = ""
        Dim strSyslogAllowedIPRanges As String = ""
        Dim strXForwardedAddresses As String = ""
        ' Holds the scramble pad minimum PIN length despite its name; it is what goes into
        ' UpdateSystemSettings. It stays 4 when the box is empty, and also when the text is not
        ' numeric.
        Dim intPasswordStrength As Integer = 4

        ' Only whole numbers are converted: other text is left as it is for ValidateScrambleDetails to
        ' report, as CInt would throw on it. Writing the converted value back shows the user the number
        ' that was actually stored.
        If IsNumeric(ScramblePadMinPinLength.Text) Then
            intPasswordStrength = CInt(ScramblePadMinPinLength.Text)
            ' CInt rounds a numeric text such as "4.6" to 5, so the box then shows 5, the value
            ' that is saved.
            ScramblePadMinPinLength.Text = CInt(ScramblePadMinPinLength.Text)
        ElseIf ScramblePadMinPinLength.Text = "" Then
            intPasswordStrength = 4
            ScramblePadMinPinLength.Text = 4
        End If

        
        ' Response.Redirect ends the request here, so a policy longer than 5000 characters means
        ' nothing on the form is saved, including the logos and IP lists.
        If RadEditor1.Content.Length > 5000 Then
            Response.Redirect("/error/fieldlengtherror.aspx?fieldname=User Acceptance Policy&length=5000")
        Else
            ' When ValidateScrambleDetails returns False nothing is written and no saved script is
            ' registered, so the user stays on the form.
            If ValidateScrambleDetails() Then

                Dim blnSuccess As Boolean
                Dim strArchiveTime As String
                Dim strSelfDestructImageName As String
                Dim strBlockedAuthenticationOptions As String

                Dim strBadPasswords As String = ""
                Dim strBadPasswordContains As String = ""
                Dim strBadPasswordRegExPatterns As String = ""

                ' The selected auto-hide mode decides which one of the three strings carries data;
                ' the other two go in empty. A value other than T, C or L leaves all three empty.
                Dim strHidePasswordsRadioButtonValue As String = HidePasswordsRadioButton.SelectedValue.ToString
                If strHidePasswordsRadioButtonValue = "T" Then
                    strBadPasswords = AutoHidePasswords.Text
                    strBadPasswordContains = ""
                    strBadPasswordRegExPatterns = ""
                ElseIf strHidePasswordsRadioButtonValue = "C" Then
                    strBadPasswords = ""
                    ' Complexity mode stores the five text boxes in order from very poor to
                    ' excellent, for example "10:20:30:40:50"; an empty box still keeps its slot,
                    ' as in "10::30:40:50".
                    strBadPasswordContains = VeryPoorComplexity.Text & ":" & WeakComplexity.Text & ":" & AverageComplexity.Text & ":" & StrongComplexity.Text & ":" & ExcellentComplexity.Text
                    strBadPasswordRegExPatterns = ""
                ElseIf strHidePasswordsRadioButtonValue = "L" Then
                    strBadPasswords = ""
                    strBadPasswordContains = ""
                    ' Length mode stores three length and hide-in pairs in order, so entries 8,
                    ' 30, 12, 60, 16 and 90 become "8:30:12:60:16:90".
                    strBadPasswordRegExPatterns = LengthValue1.Text & ":" & HideIn1.Text & ":" & LengthValue2.Text & ":" & HideIn2.Text & ":" & LengthValue3.Text & ":" & HideIn3.Text
                End If

                ' Get User Permissions for Password List Modify functions - Sequence: Edit:Move:Delete
                Dim strModifyPermission As String = ModifyPermission.Items(0).Selected.ToString() & ":" & ModifyPermission.Items(1).Selected.ToString() & ":" & ModifyPermission.Items(2).Selected.ToString()

                ' Get what pages recent activity grid can be seen on 
                Dim strShowRecentActivityGridTo As String = ""
                ' Five positions, one per check list item, so the list must keep at least five
                ' items in this order.
                strShowRecentActivityGridTo = ShowRecentActivityGridTo.Items(0).Selected.ToString() & ":" & ShowRecentActivityGridTo.Items(1).Selected.ToString() & ":" & ShowRecentActivityGridTo.Items(2).Selected.ToString() & ":" & ShowRecentActivityGridTo.Items(3).Selected.ToString() & ":" & ShowRecentActivityGridTo.Items(4).Selected.ToString()

                ' Get We should hide certain Request Access fields
                Dim strHideFields As String = ""
                ' Three positions in item order, built the same way as the modify permission
                ' string.
                strHideFields = HideFieldsRequestAccess.Items(0).Selected.ToString() & ":" & HideFieldsRequestAccess.Items(1).Selected.ToString() & ":" & HideFieldsRequestAccess.Items(2).Selected.ToString()


                ' Check whether a custom logo has been uploaded
                If TitleLogoChanged.Text = "True" Then

                    ' An empty file name with the changed flag set means the logo was removed, so
                    ' Nothing is passed to clear the stored custom logo.
                    If HiddenTitleLogoFileName.Text = "" Then
                        SystemSetting.UpdateCustomLogo(Nothing, Nothing, "TitleLogo")
                    Else
                        ' GetImageFilePath returns an empty string for a name that resolves
                        ' outside the folder, and File.Exists then gives False, so no logo is
                        ' stored.
                        Dim strFilePath As String = GetImageFilePath("/images/logos/", HiddenTitleLogoFileName.Text)

                        If System.IO.File.Exists(strFilePath) Then
                            Dim bytFile() As Byte = System.IO.File.ReadAllBytes(strFilePath)

                            ' The logo is stored as the file's bytes along with its name, read
                            ' from the file already placed in the logos folder.
                            SystemSetting.UpdateCustomLogo(HiddenTitleLogoFileName.Text, bytFile, "TitleLogo")

                            ' Clear Memory
                            bytFile = Nothing
                        End If
                    End If

                    ' Change the Logo on the page
                    If HiddenTitleLogoFileName.Text <> "" Then
                        ' The page image switches to the new name even when the file was not found
                        ' and nothing was stored.
                        PasswordstateLogo.Attributes("src") = "/images/logos/" & HiddenTitleLogoFileName.Text
                    Else
                        PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
                    End If

                    ' Resetting the flag stops a later save on the same page from storing or
                    ' clearing the logo again.
                    TitleLogoChanged.Text = "False"
                End If

                ' Check whether a custom login dialog logo has been uploaded
                If DialogLogoChanged.Text = "True" Then

                    ' Same pattern as the title logo, stored under "DialogLogo"; the page image is
                    ' not changed for this logo.
                    If HiddenDialogLogoFileName.Text = "" Then
                        SystemSetting.UpdateCustomLogo(Nothing, Nothing, "DialogLogo")
                    Else
                        ' Dialog logos are read from the same folder as the title logo.
                        Dim strFilePath As String = GetImageFilePath("/images/logos/", HiddenDialogLogoFileName.Text)

                        If System.IO.File.Exists(strFilePath) Then
                            Dim bytFile() As Byte = System.IO.File.ReadAllBytes(strFilePath)

                            SystemSetting.UpdateCustomLogo(HiddenDialogLogoFileName.Text, bytFile, "DialogLogo")

                            ' Clear Memory
                            bytFile = Nothing
                        End If
                    End If
                    ' Reset so the dialog logo is only handled again after a new change.
                    DialogLogoChanged.Text = "False"
                End If

                ' Check whether a custom mobile logo has been uploaded
                If MobileLogoChanged.Text = "True" Then

                    If HiddenMobileLogoFileName.Text = "" Then
                        ' An empty name clears the stored mobile logo.
                        SystemSetting.UpdateCustomLogo(Nothing, Nothing, "MobileLogo")
                    Else
                        ' Mobile logos are read from the mobile images folder rather than the
                        ' logos folder.
                        Dim strFilePath As String = GetImageFilePath("/mobile/images/", HiddenMobileLogoFileName.Text)

                        If System.IO.File.Exists(strFilePath) Then
                            Dim bytFile() As Byte = System.IO.File.ReadAllBytes(strFilePath)

                            SystemSetting.UpdateCustomLogo(HiddenMobileLogoFileName.Text, bytFile, "MobileLogo")

                            ' Clear Memory
                            bytFile = Nothing
                        End If
                    End If
                    ' Reset so the mobile logo is only handled again after a new change.
                    MobileLogoChanged.Text = "False"
                End If


                ' Check whether a background image has been uploaded
                If BackgroundImageChanged.Text = "True" Then

                    If HiddenBackgroundFileName.Text = "" Then
                        ' Clearing the background uses its own update method, which takes no logo
                        ' type.
                        SystemSetting.UpdateCustomBackground(Nothing, Nothing)
                    Else
                        ' Background images are read from the logos folder, like the title and
                        ' dialog logos.
                        Dim strFilePath As String = GetImageFilePath("/images/logos/", HiddenBackgroundFileName.Text)

                        If System.IO.File.Exists(strFilePath) Then
                            Dim bytFile() As Byte = System.IO.File.ReadAllBytes(strFilePath)

                            SystemSetting.UpdateCustomBackground(HiddenBackgroundFileName.Text, bytFile)

                            ' Clear Memory
                            bytFile = Nothing
                        End If
                    End If
                    ' Reset so the background is only handled again after a new change.
                    BackgroundImageChanged.Text = "False"
                End If

                ' Join the Allowed IP Ranges into a comma separated list, skipping empty lines
                If AllowedIPRanges.Text <> "" Then
                    ' Browsers submit textarea line breaks as CR LF, so lines are split on either
                    ' character. The empty piece between a CR and its LF, like any blank line, is
                    ' skipped, so "a\r\n\r\nb" joins to "a,b".
                    For Each Line As String In AllowedIPRanges.Text.Split(ControlChars.Cr, ControlChars.Lf)
                        If Line <> "" Then
                            ' Lines are not trimmed, so a line with a leading space keeps it in
                            ' the stored list.
                            strAllowedIPRanges += Line + ","
                        End If
                    Next
                    strAllowedIPRanges = strAllowedIPRanges.TrimEnd(",")
                End If


                ' Join the API Allowed IP Ranges into a comma separated list, skipping empty lines
                If APIAllowedIPRanges.Text <> "" Then
                    ' Same CR or LF split as the allowed IP ranges, skipping the empty pieces.
                    For Each Line As String In APIAllowedIPRanges.Text.Split(ControlChars.Cr, ControlChars.Lf)
                        If Line <> "" Then
                            strAPIAllowedIPRanges += Line + ","
                        End If
                    Next
                    ' Removes the trailing comma left by the loop.
                    strAPIAllowedIPRanges = strAPIAllowedIPRanges.TrimEnd(",")
                End If

                ' Join the Emergency Allowed IP Ranges into a comma separated list, skipping empty lines
                If EmergencyAllowedIPRanges.Text <> "" Then
                    ' Same line joining for the emergency access list.
                    For Each Line As String In EmergencyAllowedIPRanges.Text.Split(ControlChars.Cr, ControlChars.Lf)
                        If Line <> "" Then
                            strEmergencyAllowedIPRanges += Line + ","
                        End If
                    Next
                    ' Removes the trailing comma left by the loop.
                    strEmergencyAllowedIPRanges = strEmergencyAllowedIPRanges.TrimEnd(",")
                End If

                ' Join the XForwardedAddresses into a comma separated list, skipping empty lines
                If XForwardedAddresses.Text <> "" Then
                    ' Same line joining for the forwarded address list.
                    For Each Line As String In XForwardedAddresses.Text.Split(ControlChars.Cr, ControlChars.Lf)
                        If Line <> "" Then
                            strXForwardedAddresses += Line + ","
                        End If
                    Next
                    ' Removes the trailing comma left by the loop.
                    strXForwardedAddresses = strXForwardedAddresses.TrimEnd(",")
                End If

                ' Set Copy Template Settings
                Dim strCopyTemplateFieldValues As String = ""
                ' Two positions in item order, for example "True:False".
                strCopyTemplateFieldValues = CopyTemplateFields.Items(0).Selected.ToString() & ":" & CopyTemplateFields.Items(1).Selected.ToString()

                Dim strCreateFParentAccess As String = ""
                ' Two positions in item order for the folder parent access options.
                strCreateFParentAccess = CreateFParentAccess.Items(0).Selected.ToString() & ":" & CreateFParentAccess.Items(1).Selected.ToString()

                Dim strCreatePLParentAccess As String = ""
                ' Two positions in item order for the password list parent access options.
                strCreatePLParentAccess = CreatePLParentAccess.Items(0).Selected.ToString() & ":" & CreatePLParentAccess.Items(1).Selected.ToString()

                ' Set default SMTP Port Number
                Dim strSMTPPort As String = ""
                ' An empty port falls back to 25; any other text is passed on unchecked.
                If PortNumber.Text = "" Then
                    strSMTPPort = "25"
                Else
                    strSMTPPort = PortNumber.Text
                End If

                ' Calculate the Compare Screen Flags
                Dim intCompareScreenFlags As Integer = 0
                If EnableCompareScreen.Items(0).Selected Then
                    intCompareScreenFlags = intCompareScreenFlags + 1
                End If
                If EnableCompareScreen.Items(1).Selected Then
                    intCompareScreenFlags = intCompareScreenFlags + 5
                End If
                If EnableCompareScreen.Items(2).Selected Then
                    intCompareScreenFlags = intCompareScreenFlags + 10
                End If

                ' Nested Password Lists is being switched on, so disable LOD for all users
                If (NestedPasswordLists.SelectedValue = "True") AndAlso (Session("NestedPasswordLists") = "False") Then
                    Passwordstate.User.DisableLODForAllUsers()
                End If

                ' Add the SiteURL to the Ignore list for the Browser Extension in case it has changed
                If SiteURL.Text <> Session("SiteURL") Then
                    Dim strCompareURL As String = ""
                    strCompareURL = SiteURL.Text
                    ' Removes the scheme prefix so that only the host part is compared.
                    strCompareURL = strCompareURL.Replace("http://", "")
                    strCompareURL = strCompareURL.Replace("https://", "")
                    ' Cuts at the last colon, so a value shaped like host:port/path reduces to
                    ' host. Without a port, any path stays attached.
                    If strCompareURL.Contains(":") Then
                        strCompareURL = strCompareURL.Substring(0, strCompareURL.LastIndexOf(":"))
                    End If
                    ' The string arguments are passed as given; the value added is the host part
                    ' worked out above.
                    BrowserExtension.AddIgnoredURL(strCompareURL, "0", "0", "True")
                End If

                ' Hour and minute values are joined with a colon, in the same way as the AD sync
                ' time in the call below.
                strArchiveTime = Archive_HourRadComboBox.SelectedValue & ":" & Archive_MinuteRadComboBox.SelectedValue
                ' Both helper results are worked out before the single UpdateSystemSettings call,
                ' which takes its arguments by position. Any new setting must be added at its
                ' matching position there.
                strSelfDestructImageName = GetSelfDestructImageName()
                strBlockedAuthenticationOptions = GetBlockedAuthenticationOptions()

                ' Update the Database with Updated System Settings 
                SystemSetting.UpdateSystemSettings( _
                                LocaleComboBox.SelectedValue, _
                                InactivityTimeout.Text, _
                                NewPasswordListPermissions.SelectedValue, _
                                EmailServer.Text, _
                                strSMTPPort, _
                                MB_SMTPAddress.Text, _
                                UseMailboxtoSend.SelectedValue, _
                                UserName.Text, _
                                Password.Text, _
                                DomainName.Text, _
                                intPasswordStrength, _
                                ADSyncAutoAddUsers.SelectedValue, _
                                AD_HourRadComboBox.SelectedValue & ":" & AD_MinuteRadComboBox.SelectedValue, _
                                UAPComboBox.SelectedValue, _
                                RadEditor1.Content, _
                                BadPasswordStrengthIndicator.SelectedValue, _
                                UseRegExMatchingBadPasswords.SelectedValue, _
                                RestrictUserSearchToCommonGroups.SelectedValue, _
                                CheckForNewUpdates.SelectedValue, _
                                ShowNewBuildsTo.SelectedValue, _
                                AuthenticationOption.SelectedValue, _
                                FailedLoginAttemptsAlert.SelectedValue, _
                               AutoClearClipboard.Text, _
                               AutoListAdminAccess.SelectedValue, _
                               ProxyServer.Text, _
                               ExportPrivatePasswordLists.SelectedValue, _
                               strBadPasswords, _
                               strBadPasswordContains, _
                               strBadPasswordRegExPatterns, _
                               ExportPasswordsAlert.SelectedValue, _
                               strShowRecentActivityGridTo, _
                               strModifyPermission, _
                               GuestCanCreatePasswords.SelectedValue, _
                               SyncADEnabledStatus.SelectedValue, _
                               SyncADDeleteStatus.SelectedValue, _
                               SyncLinkedPasswordDeleteStatus.SelectedValue, _
                               ProxyUserName.Text, _
                               ProxyPassword.Text, _
                               HACheckForImages.Text, _
                               CodePage.SelectedValue, _
                               SendAccessRequestsTo.SelectedValue, _
                               PasswordMaskingLength.Text, _
                               strHideFields, _
                               ExcessiveEvents.Text, _
                               ExcessiveMinutes.Text, _
                               AutoPopManualUserID.SelectedValue, _
                               SyslogServer.Text, _
                               SyslogServerPort.Text, _
                               CopyMoveForViewAccess.SelectedValue, _
                               CopyMoveViewAllLists.SelectedValue, _
                               AllowMultiplePermissions.SelectedValue, _
                               AllowViewPasswordListPermissions.SelectedValue, _
                               APIKey.Text, _
                               MailTLS.SelectedValue, _
                               ShowIconForURLFields.SelectedValue, _
                               strAllowedIPRanges, _
                               ADSyncInterval.SelectedValue, _
                               ForceSSL.SelectedValue, _
                               FailedLoginThresholdCount.Text, _
                               FailedLoginThresholdTime.Text, _
                               SiteURL.Text, _
                               ValidateADPasswordsInSync.SelectedValue, _
                               AllowADActions.SelectedValue, _
                               NodeAnimationCount.Text, _
                               SendAccessRequestsToSecurityAdmins.SelectedValue, _
                               MobileAccessEnabled.SelectedValue, _
                               MobileAccessPermissionsDefault.SelectedValue, _
                               MobileAccessPinCodeLength.SelectedValue, _
                               MobileTimeout.Text, _
                               MobileBrutForceAttempts.Text, _
                               TempPinCodeLength.Text, _
                               TempPinCodeExpires.Text, _
                               APREnabled.Items(0).Selected, APREnabled.Items(1).Selected, _
                               SendHAAccessEmail.SelectedValue, _
                               AddCreatorToTemplatePermissions.SelectedValue, _
                               PageTitle.Text, DialogTitle.Text, _
                               PasswordGenComplianceRetries.Text, _
                               strCopyTemplateFieldValues, _
                               DeniedIPAuthOption.SelectedValue, _
                               MobileAuthenticationOption.SelectedValue, _
                                AuthAnvilURL.Text, _
                               AuthAnvilSiteID.Text, _
                               AuthAnvilUsernameAutoPop.SelectedValue, _
                               AuthAnvilUsernameReadOnly.SelectedValue, _
                               ADNoSecurityGroups.SelectedValue, _
                               MaxReportSize.SelectedValue, _
                               DelayPasswordResetTasks.Text, _
                               ColorTranslator.ToHtml(BasePalettePreview.SelectedColor), _
                               ColorTranslator.ToHtml(BackgroundPalettePreview.SelectedColor), _
                               AllowDocuments.SelectedValue, _
                                DuoIntegrationKey.Text,
                                DuoSecretKey.Text,
                                DuoAPIHostName.Text,
                                DuoUsernameReadOnly.SelectedValue,
                                DisableFormsPasswordResets.SelectedValue,
                                OverrideNewSharedPasswordListSettings.SelectedValue,
                                OverrideNewPrivatePasswordListSettings.Selectedvalue,
                                RemoteInactivityTimeout.Text,
                                PreventSecAdminPLPermissions.SelectedValue,
                                TrackingCodePosition.Selectedvalue,
                                intCompareScreenFlags.ToString,
                                CompareScreenPasswordVisibility.Selectedvalue,
                                ShowBuilNoToAllUsers.SelectedValue,
                                AutoSelectLinkTemplate.SelectedValue,
                                ShowManageFolderPermissions.SelectedValue,
                                SecurityGroupSyncPause.Text,
                                ExportSharedPasswordLists.SelectedValue,
                                ViewCanCreatePasswords.SelectedValue,
                                strAPIAllowedIPRanges,
                                HostsAPIKey.Text,
                                PasswordGeneratorAPIKey.Text,
                                ShowAccountTypeLabel.SelectedValue,
                                strEmergencyAllowedIPRanges,
                                DeletedPasswordListAlert.SelectedValue,
                                ShowDomainsLoginScreens.SelectedValue,
                                TwoStepADAuthentication.SelectedValue,
                                SafeNetUsernameAutoPop.SelectedValue,
                                SafeNetUsernameReadOnly.SelectedValue,
                                AllowUnlinkingTemplate.SelectedValue,
                                AllowImageChangeLinkingTemplate.SelectedValue,
                                MobileTitle.Text,
                                ManagedHostOfflineDays.Text,
                                ManagedHostOfflineProcess.SelectedValue,
                                UnmanagedHostOfflineDays.Text,
                                UnmanagedHostOfflineProcess.SelectedValue,
                                HBPingRequests.Text,
                                HBPingTimeout.Text,
                                HBOpenPortTimeout.Text,
                                DisableGuidedTour.SelectedValue,
                                HideEmailsInPermalinks.SelectedValue,
                                PingPacketSize.Text,
                                AllowPermissionProp.SelectedValue,
                                OpenTimeout.Text,
                                OperationTimeout.Text,
                                AddPrivatePasswordList.SelectedValue,
                                PrivatePasswordListTitle.Text,
                                BruteForceAttempts.Text, _
                                TOTPMaxClockDrift.Text,
                                TOTPDefaultTimeStep.Text,
                                HOTPLookAheadWindowSize.Text,
                                HOTPDefaultOTPDigits.Text,
                                NestedPasswordLists.SelectedValue,
                                PreventAPIKeyQS.SelectedValue,
                                RADIUSServerIP.Text,
                                RADIUSServerPort.Text,
                                RADIUSSecret.Text,
                                RADIUSRetries.Text,
                                RADIUSSendTimeout.Text,
                                RADIUSReceiveTimeout.Text,
                                RADIUSTTL.Text,
                                SAMLCertificate.Text,
                                SAMLIDPTargetURL.Text,
                                SAMLIDPIssuerURL.Text,
                                AddSharedPasswordList.SelectedValue,
                                SharedPasswordListTitle.Text,
                                ShowAPIToggleAdmins.SelectedValue,
                                PreventPersonalGenerator.SelectedValue,
                                DefaultPasswordGenerator.SelectedValue,
                                PreventGeneratorChange.SelectedValue,
                                ODPNETFolder.Text,
                                AllowPreventAuditing.SelectedValue,
                                MobileTheme.SelectedValue,
                                HeaderColumnPadding.Text,
                                SAMLCertType.SelectedValue,
                                MobileSAMLCertificate.Text,
                                MobileSAMLIDPTargetURL.Text,
                                MobileSAMLIDPIssuerURL.Text,
                                MobileSAMLCertType.SelectedValue,
                                MaxDocumentSize.SelectedValue,
                                AllowedDocumentTypes.Text,
                                VirtualMachineType.SelectedValue,
                                ReportingAPIKey.Text,
                                AnonAPIAllowed.SelectedValue,
                                WinAPIAllowed.SelectedValue,
                                SortNavTree.SelectedValue,
                                HASAMLCertificate.Text,
                                HASAMLIDPTargetURL.Text,
                                HASAMLIDPIssuerURL.Text,
                                HASAMLCertType.SelectedValue,
                                SendSelfDestructFromUser.SelectedValue,
                                DefaultPasswordGeneratorToolbar.SelectedValue,
                                strCreateFParentAccess,
                                strCreatePLParentAccess,
                                RADIUSUsernameReadOnly.SelectedValue,
                                ShowAllTemplates.SelectedValue,
                                HideLastUpdatedColumn.SelectedValue,
                                strXForwardedAddresses,
                                CheckManagedSettings.SelectedValue,
                                SyslogUDP.SelectedValue,
                                HideInbuiltTemplates.SelectedValue,
                                AuditArchiveActiveRows.Text,
                                AuditArchiveAPI.SelectedValue,
                                strArchiveTime,
                                PauseADLoginError.Text,
                                SyslogDateFormat.Text,
                                SelfDestructURL.Text,
                                SelfDestructEncryptionKey.Text,
                                SelfDestructCSSFile.SelectedValue,
                                strSelfDestructImageName,
                                SelfDestructForcePassphrase.SelectedValue,
                                SelfDestructSeePhassphrase.SelectedValue,
                                SelfDestructDefaultPassphrase.Text,
                                SAMLAudienceRestriction.Text, _
                                HASAMLAudienceRestriction.Text, _
                                MobileSAMLAudienceRestriction.Text, _
                                SAMLNameID.SelectedValue, _
                                PasswordStrengthComboBox.SelectedValue, _
                                PurgeDiscoveryHistory.Text, _
                                ExpireNowViewAccess.SelectedValue, _
                                AuthDisableADUserID.SelectedValue, _
                                YubicoAPIUrl.Text, YubicoClientID.Text, YubicoSecretKey.Text, _
                                PostSAMLAuthentication.SelectedValue, _
                                strBlockedAuthenticationOptions, _
                                Hide2FASecrets.SelectedValue, _
                                RestrictPrivAccountPerms.SelectedValue, _
                                HidePrivAccountPasswords.SelectedValue, _
                                ShowEmailPermalinks.SelectedValue, _
                                EmptyRecycleAdmin.SelectedValue,
                                FolderModifyEdit.SelectedValue,
                                FolderModifyDelete.SelectedValue,
                                PLModifyDelete.SelectedValue,
                                SyncEmailAddress.SelectedValue)

                ' The tracking code is written after the main settings. Position "0" stores an
                ' empty code, so turning tracking off also clears the saved code.
                If TrackingCodePosition.SelectedValue <> "0" Then
                    SystemSetting.UpdateUsageTrackingCode(HiddenUsageTrackingCode.InnerText)
                Else
                    SystemSetting.UpdateUsageTrackingCode("")
                End If

                ' Check if we need to do any updates to our Self Destruct Site
                blnSuccess = SendSystemSettingsToSelfDestructSite()

                ' Tell the page that the settings have been saved
                If blnSuccess Then
                    ' Concatenating the Boolean writes "True" or "False" into the script call,
                    ' which tells the page whether to redirect after the save message.
                    Dim strScript As String = "SystemSettingsSaved('" & Redirect & "');"
                    ' If the self destruct site update fails, the settings above are already
                    ' written but this script is not registered, so the page shows no saved
                    ' message.
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", strScript.ToString(), True)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps the folder to a physical path, normalises it and gives it exactly one trailing
    ''' separator. It returns the full path of the file only when that path still lies inside the
    ''' folder, and an empty string otherwise.
    ''' </summary>
    Private Function GetImageFilePath(ByVal strFolder As String, ByVal strFileName As String) As String
        ' The trailing separator matters for the prefix test below: without it, a sibling folder
        ' whose name starts with the same letters, such as "logos2" beside "logos", would pass.
        Dim strBase As String = System.IO.Path.GetFullPath(Server.MapPath(strFolder)).TrimEnd(System.IO.Path.DirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
        ' GetFullPath resolves ".." parts, so "..\x.png" lands outside the base and fails the
        ' check. Path.Combine returns a rooted file name unchanged, so that name is tested by the
        ' same check.
        Dim strFull As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(strBase, strFileName))
        ' The comparison ignores case, so a path that differs from the base only in letter case is
        ' still accepted.
        If strFull.StartsWith(strBase, StringComparison.OrdinalIgnoreCase) Then
            Return strFull
        End If
        ' Callers pass this empty result to File.Exists, which returns False, so the upload is
        ' skipped without an error.
        Return ""
    End Function

#End Region

#End Region

End Class
