' Copies the saved system settings into the controls of the settings page so the administrator
' sees the current values before editing. Most values come from session entries that are already
' loaded, and the rest come from SystemSetting and Common query helpers. Several settings are
' stored as colon-separated strings, split in a fixed order onto list items or paired boxes. Some
' settings depend on others: a parent value can disable a child control, force its value or choose
' which panel is shown. The whole method therefore runs top to bottom in one pass, and later steps
' read controls set by earlier ones.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports Telerik.Web.UI
Imports System.Linq


Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Fills every control in one pass. It expects the session to hold each key it reads, because
    ''' most reads call ToString or Split on the session value directly. It also expects the list
    ''' controls to already contain the items it selects by index or by value.
    ''' </summary>
    Sub PopulateFields()

        ' Session returns Object, and each value is converted implicitly to the String that Text
        ' or SelectedValue needs. The value has to match an existing item's value for list
        ' controls, or a text form for boxes.
        Me.LocaleComboBox.SelectedValue = Session("CultureInfo")
        Me.InactivityTimeout.Text = Session("InactivityTimeout")
        Me.ForceSSL.SelectedValue = Session("ForceSSL")
        Me.SiteURL.Text = Session("SiteURL")
        Me.NodeAnimationCount.Text = Session("NodeAnimationCount")
        Me.PasswordGenComplianceRetries.Text = Session("PasswordGenComplianceRetries")
        Me.MaxReportSize.SelectedValue = Session("MaxReportSize")
        Me.DisableGuidedTour.SelectedValue = Session("DisableGuidedTour")
        Me.ODPNETFolder.Text = Session("ODPNETFolder")
        Me.MaxDocumentSize.SelectedValue = Session("MaxDocumentSize")
        ' ToString is called here and on some later reads, so these keys must hold a value.
        Me.AllowedDocumentTypes.Text = Session("AllowedDocumentTypes").ToString
        Me.SortNavTree.SelectedValue = Session("SortNavTree")
        Me.PurgeDiscoveryHistory.Text = Session("PurgeDiscoveryHistory")
        Me.RestrictPrivAccountPerms.SelectedValue = Session("RestrictPrivAccountPerms")
        Me.HidePrivAccountPasswords.SelectedValue = Session("HidePrivAccountPasswords")

        ' The stored value holds five colon-separated flags, one for each of the first five items
        ' in order. Each flag is converted implicitly to Boolean, so parts such as True and False
        ' work.
        Dim strShowRecentActivityGridTo As String()
        ' An empty stored value means nothing has been saved yet, so every item is selected by
        ' default.
        If Session("ShowRecentActivityGridTo").ToString <> "" Then
            strShowRecentActivityGridTo = Session("ShowRecentActivityGridTo").Split(":")
            ' For example, "True:False:True:True:True" selects every item except the second. The
            ' string needs at least five parts.
            Me.ShowRecentActivityGridTo.Items(0).Selected = strShowRecentActivityGridTo(0)
            Me.ShowRecentActivityGridTo.Items(1).Selected = strShowRecentActivityGridTo(1)
            Me.ShowRecentActivityGridTo.Items(2).Selected = strShowRecentActivityGridTo(2)
            Me.ShowRecentActivityGridTo.Items(3).Selected = strShowRecentActivityGridTo(3)
            Me.ShowRecentActivityGridTo.Items(4).Selected = strShowRecentActivityGridTo(4)
        Else
            ' With no saved value, all five items start selected rather than all cleared.
            Me.ShowRecentActivityGridTo.Items(0).Selected = True
            Me.ShowRecentActivityGridTo.Items(1).Selected = True
            Me.ShowRecentActivityGridTo.Items(2).Selected = True
            Me.ShowRecentActivityGridTo.Items(3).Selected = True
            Me.ShowRecentActivityGridTo.Items(4).Selected = True
        End If

        Me.UseRegExMatchingBadPasswords.SelectedValue = Session("UseRegExMatchingBadPasswords")
        Me.ShowIconForURLFields.SelectedValue = Session("ShowIconForURLFields")
        Me.AllowDocuments.SelectedValue = Session("AllowDocuments")
        Me.HideEmailsInPermalinks.SelectedValue = Session("HideEmailsInPermalinks")
        Me.ShowManageFolderPermissions.SelectedValue = Session("ShowManageFolderPermissions")
        Me.AllowPermissionProp.SelectedValue = Session("AllowPermissionProp")
        ' Unlike the block above, there is no empty check here, so the value must hold at least
        ' two colon-separated parts, for the first and second items.
        Dim ParentAccess As String() = Session("CreateFParentAccess").Split(":")
        Me.CreateFParentAccess.Items(0).Selected = ParentAccess(0)
        Me.CreateFParentAccess.Items(1).Selected = ParentAccess(1)

        ' This reads the control that was just set from the session, so it has to run after that
        ' assignment. When folder permission management is off, propagation is forced off and
        ' locked so it cannot be switched on alone.
        If Me.ShowManageFolderPermissions.SelectedValue = "False" Then
            Me.AllowPermissionProp.SelectedValue = False
            Me.AllowPermissionProp.Enabled = False
        Else
            ' Propagation keeps the session value set above and is only re-enabled, not
            ' overwritten.
            Me.AllowPermissionProp.Enabled = True
        End If
        Me.FolderModifyEdit.SelectedValue = Session("FolderModifyEdit")
        Me.FolderModifyDelete.SelectedValue = Session("FolderModifyDelete")

        ' The empty table created here is replaced at once by the query result.
        Dim dtSelfDestructMessageSettings As DataTable = New DataTable

        dtSelfDestructMessageSettings = Passwordstate.SystemSetting.GetSelfDestructMessageSettings

        ' Every row overwrites the same controls, so if the query returns more than one row the
        ' last one wins. With no rows, the self-destruct controls keep whatever they already held.
        For Each dr As DataRow In dtSelfDestructMessageSettings.Rows
            Me.SelfDestructURL.Text = dr("SelfDestructURL").ToString
            Me.SelfDestructEncryptionKey.Text = dr("SelfDestructEncryptionKey").ToString
            Me.SelfDestructCSSFile.SelectedValue = dr("SelfDestructCSSFile").ToString
            ' The background image goes into the session rather than into a control, so later code
            ' on the page can read it from there.
            Session("SelfDestructBackgroundImage") = dr("SelfDestructBackgroundImage").ToString
            Me.SelfDestructForcePassphrase.SelectedValue = dr("SelfDestructForcePassphrase").ToString
            Me.SelfDestructSeePhassphrase.SelectedValue = dr("SelfDestructSeePhassphrase").ToString
            Me.SelfDestructDefaultPassphrase.Text = dr("SelfDestructDefaultPassphrase").ToString
        Next

        ' The table is cleared, disposed and released once its values have been copied out,
        ' because the controls hold their own strings.
        dtSelfDestructMessageSettings.Clear()
        dtSelfDestructMessageSettings.Dispose()
        dtSelfDestructMessageSettings = Nothing

        Me.NewPasswordListPermissions.SelectedValue = Session("NewPasswordListPermissions")
        Me.ExportPrivatePasswordLists.SelectedValue = Session("ExportPrivatePasswordLists")
        Me.CodePage.SelectedValue = Session("CodePage").ToString
        Me.AddCreatorToTemplatePermissions.SelectedValue = Session("AddCreatorToTemplatePermissions")
        Me.ShowAllTemplates.SelectedValue = Session("ShowAllTemplates")
        Me.HideInbuiltTemplates.SelectedValue = Session("HideInbuiltTemplates")
        Me.EmptyRecycleAdmin.SelectedValue = Session("EmptyRecycleAdmin")
        Me.PLModifyDelete.SelectedValue = Session("PLModifyDelete")
        ' Two flags, one each for the first and second items of the copy-fields list.
        Dim CopyTempFields As String() = Session("CopyTemplateFields").Split(":")
        Me.CopyTemplateFields.Items(0).Selected = CopyTempFields(0)
        Me.CopyTemplateFields.Items(1).Selected = CopyTempFields(1)
        ' Same two-flag format as the folder parent-access setting, applied to the password list
        ' version.
        Dim PLParentAccess As String() = Session("CreatePLParentAccess").Split(":")
        Me.CreatePLParentAccess.Items(0).Selected = PLParentAccess(0)
        Me.CreatePLParentAccess.Items(1).Selected = PLParentAccess(1)
        ' Three flags map onto the three permission items in order. For example, "False:True:True"
        ' leaves the first item cleared.
        Dim ModPermissions As String() = Session("ModifyPermissions").Split(":")
        Me.ModifyPermission.Items(0).Selected = ModPermissions(0)
        Me.ModifyPermission.Items(1).Selected = ModPermissions(1)
        Me.ModifyPermission.Items(2).Selected = ModPermissions(2)
        ' These two items come from two separate session keys rather than from one split string.
        Me.APREnabled.Items(0).Selected = Session("APR_Shared_Enabled")
        Me.APREnabled.Items(1).Selected = Session("APR_Private_Enabled")

        Me.CopyMoveForViewAccess.SelectedValue = Session("CopyMoveForViewAccess")
        Me.CopyMoveViewAllLists.SelectedValue = Session("CopyMoveViewAllLists")
        Me.AllowMultiplePermissions.SelectedValue = Session("AllowMultiplePermissions")
        Me.AllowViewPasswordListPermissions.SelectedValue = Session("AllowViewPasswordListPermissions")
        Me.RestrictUserSearchToCommonGroups.SelectedValue = Session("RestrictUserSearchToCommonGroups")
        Me.HideLastUpdatedColumn.SelectedValue = Session("HideLastUpdatedColumn")

        ' An empty stored value falls back to the item whose value is 0, so the list always shows
        ' a selection.
        If Session("AutoListAdminAccess").ToString = "" Then
            Me.AutoListAdminAccess.SelectedValue = 0
        Else
            Me.AutoListAdminAccess.SelectedValue = Session("AutoListAdminAccess").ToString
        End If

        Me.OverrideNewSharedPasswordListSettings.SelectedValue = Session("OverrideNewSharedPasswordListSettings")
        Me.OverrideNewPrivatePasswordListSettings.SelectedValue = Session("OverrideNewPrivatePasswordListSettings")
        Me.PreventSecAdminPLPermissions.SelectedValue = Session("PreventSecAdminPLPermissions")


        Me.AutoSelectLinkTemplate.SelectedValue = Session("AutoSelectLinkTemplate")
        Me.ExportSharedPasswordLists.SelectedValue = Session("ExportSharedPasswordLists")
        Me.ShowAccountTypeLabel.SelectedValue = Session("ShowAccountTypeLabel")
        Me.DeletedPasswordListAlert.SelectedValue = Session("DeletedPasswordListAlert")
        Me.AllowUnlinkingTemplate.SelectedValue = Session("AllowUnlinkingTemplate")
        Me.AllowImageChangeLinkingTemplate.SelectedValue = Session("AllowImageChangeLinkingTemplate")

        Me.AddPrivatePasswordList.SelectedValue = Session("AddPrivatePasswordList")
        Me.PrivatePasswordListTitle.Text = Session("PrivatePasswordListTitle")
        Me.NestedPasswordLists.SelectedValue = Session("NestedPasswordLists")
        Me.AddSharedPasswordList.SelectedValue = Session("AddSharedPasswordList")
        Me.SharedPasswordListTitle.Text = Session("SharedPasswordListTitle")
        Me.ShowAPIToggleAdmins.SelectedValue = Session("ShowAPIToggleAdmins")
        Me.SyncLinkedPasswordDeleteStatus.SelectedValue = Session("SyncLinkedPasswordDeleteStatus")
        Me.BadPasswordStrengthIndicator.SelectedValue = Session("BadPasswordStrengthIndicator")
        Me.AutoClearClipboard.Text = Session("AutoClearClipboard")
        Me.PasswordMaskingLength.Text = Session("PasswordMaskingLength")

        Me.GuestCanCreatePasswords.SelectedValue = Session("GuestCanCreatePasswords")
        Me.ViewCanCreatePasswords.SelectedValue = Session("ViewCanCreatePasswords")
        Me.CheckManagedSettings.SelectedValue = Session("CheckManagedSettings")
        Me.ExpireNowViewAccess.SelectedValue = Session("ExpireNowViewAccess")
        Me.ShowEmailPermalinks.SelectedValue = Session("ShowEmailPermalinks")

        ' Same pattern as the recent-activity setting, but with three items. An empty value
        ' selects all three, and a non-empty value must have at least three parts.
        Dim strHideFieldsRequestAccess As String()
        If Session("HideFieldsRequestAccess").ToString <> "" Then
            strHideFieldsRequestAccess = Session("HideFieldsRequestAccess").Split(":")
            Me.HideFieldsRequestAccess.Items(0).Selected = strHideFieldsRequestAccess(0)
            Me.HideFieldsRequestAccess.Items(1).Selected = strHideFieldsRequestAccess(1)
            Me.HideFieldsRequestAccess.Items(2).Selected = strHideFieldsRequestAccess(2)
        Else
            Me.HideFieldsRequestAccess.Items(0).Selected = True
            Me.HideFieldsRequestAccess.Items(1).Selected = True
            Me.HideFieldsRequestAccess.Items(2).Selected = True
        End If

        ' The stored number behaves as a sum of 1, 5 and 10, one for each of the first three
        ' items. Each test lists the totals that include that item's part. For example, "11" is
        ' 1+10, which selects items 0 and 2, and "16" selects all three. Any value outside these
        ' lists, such as "0", selects none of them.
        If Session("EnableCompareScreen").ToString = "1" Or Session("EnableCompareScreen").ToString = "6" Or Session("EnableCompareScreen").ToString = "11" Or Session("EnableCompareScreen").ToString = "16" Then
            Me.EnableCompareScreen.Items(0).Selected = True
        End If

        ' Totals that include 5: 5 alone, 6 (1+5), 15 (5+10) and 16.
        If Session("EnableCompareScreen").ToString = "5" Or Session("EnableCompareScreen").ToString = "6" Or Session("EnableCompareScreen").ToString = "15" Or Session("EnableCompareScreen").ToString = "16" Then
            Me.EnableCompareScreen.Items(1).Selected = True
        End If

        ' Totals that include 10: 10 alone, 11 (1+10), 15 (5+10) and 16.
        If Session("EnableCompareScreen").ToString = "10" Or Session("EnableCompareScreen").ToString = "11" Or Session("EnableCompareScreen").ToString = "15" Or Session("EnableCompareScreen").ToString = "16" Then
            Me.EnableCompareScreen.Items(2).Selected = True
        End If

        Me.CompareScreenPasswordVisibility.SelectedValue = Session("CompareScreenPasswordVisibility")

        ' Only one hide-passwords mode is shown. The checks run in order (fixed time, then
        ' complexity, then length), so if several keys are filled, the first non-empty one wins.
        ' If all three are empty, none of the branches runs and the panels and boxes keep their
        ' markup defaults.
        If Session("AutoHidePasswords").ToString <> "" Then

            ' Only the fixed-time panel is made visible. The boxes of the other two modes are
            ' blanked so no stale values from the hidden modes stay in the form.
            Me.HP_SetTime.Style("Display") = "block"
            Me.HP_Complexity.Style("Display") = "none"
            Me.HP_Length.Style("Display") = "none"
            ' The radio value matches the shown panel: T for time, C for complexity and L for
            ' length.
            Me.HidePasswordsRadioButton.SelectedValue = "T"
            Me.AutoHidePasswords.Text = Session("AutoHidePasswords")
            Me.VeryPoorComplexity.Text = ""
            Me.WeakComplexity.Text = ""
            Me.AverageComplexity.Text = ""
            Me.StrongComplexity.Text = ""
            Me.ExcellentComplexity.Text = ""
            Me.LengthValue1.Text = ""
            Me.HideIn1.Text = ""
            Me.LengthValue2.Text = ""
            Me.HideIn2.Text = ""
            Me.LengthValue3.Text = ""
            Me.HideIn3.Text = ""


        ElseIf Session("AutoHidePasswordsComplexity").ToString <> "" Then

            Me.HP_SetTime.Style("Display") = "none"
            Me.HP_Complexity.Style("Display") = "block"
            Me.HP_Length.Style("Display") = "none"
            Me.HidePasswordsRadioButton.SelectedValue = "C"
            Me.AutoHidePasswords.Text = ""
            ' Five colon-separated values, one hide time for each strength level from very poor to
            ' excellent in that order. The string needs all five parts.
            Dim Complexity As String() = Session("AutoHidePasswordsComplexity").Split(":")
            Me.VeryPoorComplexity.Text = Complexity(0)
            Me.WeakComplexity.Text = Complexity(1)
            Me.AverageComplexity.Text = Complexity(2)
            Me.StrongComplexity.Text = Complexity(3)
            Me.ExcellentComplexity.Text = Complexity(4)
            Me.LengthValue1.Text = ""
            Me.HideIn1.Text = ""
            Me.LengthValue2.Text = ""
            Me.HideIn2.Text = ""
            Me.LengthValue3.Text = ""
            Me.HideIn3.Text = ""

        ElseIf Session("AutoHidePasswordsLength").ToString <> "" Then

            Me.HP_SetTime.Style("Display") = "none"
            Me.HP_Complexity.Style("Display") = "none"
            Me.HP_Length.Style("Display") = "block"
            Me.HidePasswordsRadioButton.SelectedValue = "L"
            Me.AutoHidePasswords.Text = ""
            Me.VeryPoorComplexity.Text = ""
            Me.WeakComplexity.Text = ""
            Me.AverageComplexity.Text = ""
            Me.StrongComplexity.Text = ""
            Me.ExcellentComplexity.Text = ""
            ' Six values form three pairs of a length followed by its hide time. For example,
            ' "8:30:12:60:16:120" fills length 8 with 30, 12 with 60 and 16 with 120.
            Dim Length As String() = Session("AutoHidePasswordsLength").Split(":")
            Me.LengthValue1.Text = Length(0)
            Me.HideIn1.Text = Length(1)
            Me.LengthValue2.Text = Length(2)
            Me.HideIn2.Text = Length(3)
            Me.LengthValue3.Text = Length(4)
            Me.HideIn3.Text = Length(5)

        End If

        Me.PreventPersonalGenerator.SelectedValue = Session("PreventPersonalGenerator")
        Me.DefaultPasswordGenerator.SelectedValue = Session("DefaultPasswordGenerator")
        Me.DefaultPasswordGeneratorToolbar.SelectedValue = Session("DefaultPasswordGeneratorToolbar")
        Me.PreventGeneratorChange.SelectedValue = Session("PreventGeneratorChange")
        Me.FailedLoginAttemptsAlert.SelectedValue = Session("FailedLoginAttemptsAlert")
        Me.SendSelfDestructFromUser.SelectedValue = Session("SendSelfDestructFromUser")
        Me.ExcessiveEvents.Text = Session("ExcessiveEvents")
        Me.ExcessiveMinutes.Text = Session("ExcessiveMinutes")
        Me.FailedLoginThresholdCount.Text = Session("FailedLoginThresholdCount")
        Me.FailedLoginThresholdTime.Text = Session("FailedLoginThresholdTime")
        Me.SendAccessRequestsTo.SelectedValue = Session("SendAccessRequestsTo")
        Me.SendAccessRequestsToSecurityAdmins.SelectedValue = Session("SendAccessRequestsToSecurityAdmins")
        Me.ExportPasswordsAlert.SelectedValue = Session("AlertExportedPasswords").ToString
        Me.EmailServer.Text = Session("MailServer").ToString
        Me.PortNumber.Text = Session("MailServerPort").ToString
        Me.UseMailboxtoSend.SelectedValue = Session("MB_SendViaMB")
        Me.MB_SMTPAddress.Text = Session("MB_SMTPAddress").ToString
        Me.MailTLS.SelectedValue = Session("MailTLS")

        ' The mailbox credentials are loaded and their panel shown only when sending through a
        ' mailbox is on. Otherwise the panel is hidden and those boxes are left untouched.
        If Session("MB_SendViaMB") = "True" Then
            Me.UserName.Text = Session("MB_UserName").ToString
            ' A TextBox in password mode does not render its Text, so the stored password is
            ' written as the value attribute instead, which makes it show in the field.
            Me.Password.Attributes.Add("value", Session("MB_Password"))
            Me.DomainName.Text = Session("MB_DomainName").ToString
            Me.MailboxSettings.Style("Display") = "block"
        Else
            Me.MailboxSettings.Style("Display") = "none"
        End If

        Me.ProxyServer.Text = Session("ProxyServer").ToString
        Me.ProxyUserName.Text = Session("ProxyUserName").ToString
        ' The proxy password is always written through the value attribute, for the same
        ' password-mode reason, even when the stored value is empty.
        Me.ProxyPassword.Attributes.Add("value", Session("ProxyPassword").ToString)
        Me.SyslogServer.Text = Session("SyslogServer").ToString
        Me.SyslogServerPort.Text = Session("SyslogServerPort").ToString
        Me.SyslogUDP.SelectedValue = Session("SyslogUDP")
        Me.SyslogDateFormat.Text = Session("SyslogDateFormat")
        ' This runs after the date-format box is filled, so anything it reads from that box sees
        ' the stored format.
        FormatSyslogDate()

        ' Get X-Forwarded-For IPAddresses, if any
        Dim XForwardedAddresses As String
        ' The helper returns a comma-separated string. An empty string leaves the box as it is.
        XForwardedAddresses = Passwordstate.Common.QueryXForwardedAddresses()

        If XForwardedAddresses <> "" Then

            Dim xForwardedAddressesToStringArray As String()
            xForwardedAddressesToStringArray = XForwardedAddresses.Trim().Split(",")

            ' Add items to text box
            For Each Address In xForwardedAddressesToStringArray
                ' Each entry is appended with a carriage return, one per line. Because the text is
                ' added to what the box already holds, the box is expected to start empty.
                Me.XForwardedAddresses.Text += Address.Trim + ControlChars.Cr
            Next
            ' Removes the trailing line break left after the last entry, so the box does not end
            ' with an empty line.
            Me.XForwardedAddresses.Text = Me.XForwardedAddresses.Text.TrimEnd(vbCrLf)

        End If

        Me.ADSyncAutoAddUsers.SelectedValue = Session("ADSyncAutoAddUsers")
        Me.SyncADEnabledStatus.SelectedValue = Session("SyncADEnabledStatus")
        Me.SyncADDeleteStatus.SelectedValue = Session("SyncADDeleteStatus")
        Me.ADNoSecurityGroups.SelectedValue = Session("ADNoSecurityGroups")
        Me.SyncEmailAddress.SelectedValue = Session("SyncEmailAddress")
        Me.ADSyncInterval.SelectedValue = Session("ADSyncInterval")

        ' An interval of 0 means a fixed daily schedule, stored as "hour:minute", which feeds the
        ' two time lists. Any other interval disables both lists and resets them to 00, since the
        ' time does not apply.
        If Session("ADSyncInterval") = 0 Then
            ' For example, "02:30" selects hour 02 and minute 30. Both values must match existing
            ' item values.
            Dim TimeValues As String() = Session("ADSyncSchedule").Split(":")
            Me.AD_HourRadComboBox.SelectedValue = TimeValues(0)
            Me.AD_MinuteRadComboBox.SelectedValue = TimeValues(1)
        Else
            Me.AD_HourRadComboBox.Enabled = False
            Me.AD_MinuteRadComboBox.Enabled = False
            Me.AD_HourRadComboBox.SelectedValue = "00"
            Me.AD_MinuteRadComboBox.SelectedValue = "00"
        End If

        Me.SecurityGroupSyncPause.Text = Session("SecurityGroupSyncPause")
        Me.PasswordStrengthComboBox.SelectedValue = Session("FormsPasswordPolicy")
        Me.AuditArchiveActiveRows.Text = Session("AuditArchiveActiveRows")
        Me.AuditArchiveAPI.SelectedValue = Session("AuditArchiveAPI")
        ' The archive time uses the same "hour:minute" format. It is always split, with no empty
        ' check, so it must hold both parts.
        Dim AuditArchiveTime As String() = Session("AuditArchiveTime").Split(":")
        Me.Archive_HourRadComboBox.SelectedValue = AuditArchiveTime(0)
        Me.Archive_MinuteRadComboBox.SelectedValue = AuditArchiveTime(1)

        Me.ValidateADPasswordsInSync.SelectedValue = Session("ValidateADPasswordsInSync")
        Me.AllowADActions.SelectedValue = Session("AllowADActions")
        Me.DelayPasswordResetTasks.Text = Session("DelayPasswordResetTasks")
        Me.AuthenticationOption.SelectedValue = Session("SystemWideAuthenticationOption")
        Me.ScramblePadMinPinLength.Text = Session("ScramblePadMinPinLength")
        Me.AutoPopManualUserID.SelectedValue = Session("AutoPopManualUserID")
        Me.TempPinCodeLength.Text = Session("TempPinCodeLength")
        Me.TempPinCodeExpires.Text = Session("TempPinCodeExpires")
        Me.DisableFormsPasswordResets.SelectedValue = Session("DisableFormsPasswordResets")
        Me.TwoStepADAuthentication.SelectedValue = Session("TwoStepADAuthentication")
        Me.SafeNetUsernameAutoPop.SelectedValue = Session("SafeNetUsernameAutoPop")
        Me.SafeNetUsernameReadOnly.SelectedValue = Session("SafeNetUsernameReadOnly")
        Me.RADIUSUsernameReadOnly.SelectedValue = Session("RADIUSUsernameReadOnly")
        Me.PauseADLoginError.Text = Session("PauseADLoginError")
        Me.AuthDisableADUserID.SelectedValue = Session("AuthDisableADUserID")

        Me.AuthAnvilURL.Text = Session("AuthAnvilURL").ToString
        Me.AuthAnvilSiteID.Text = Session("AuthAnvilSiteID").ToString
        Me.AuthAnvilUsernameAutoPop.SelectedValue = Session("AuthAnvilUsernameAutoPop")
        Me.AuthAnvilUsernameReadOnly.SelectedValue = Session("AuthAnvilUsernameReadOnly")

        Me.Hide2FASecrets.SelectedValue = Session("Hide2FASecrets")
        Me.BruteForceAttempts.Text = Session("BruteForceAttempts")
        Me.TOTPMaxClockDrift.Text = Session("TOTPMaxClockDrift")
        Me.TOTPDefaultTimeStep.Text = Session("TOTPDefaultTimeStep")
        Me.HOTPLookAheadWindowSize.Text = Session("HOTPLookAheadWindowSize")
        Me.HOTPDefaultOTPDigits.Text = Session("HOTPDefaultOTPDigits")

        Me.YubicoAPIUrl.Text = Session("YubicoAPIUrl")
        Me.YubicoClientID.Text = Session("YubicoClientID")
        ' A secret key box in single-line mode shows Text, while one in password mode needs the
        ' value attribute to render anything. The branch follows whatever text mode the markup
        ' set.
        If Me.YubicoSecretKey.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine Then
            Me.YubicoSecretKey.Text = Session("YubicoSecretKey")
        Else
            Me.YubicoSecretKey.Attributes.Add("value", Session("YubicoSecretKey"))
        End If

        Me.PostSAMLAuthentication.SelectedValue = Session("PostSAMLAuthentication")

        Dim Option_Count As Integer

        ' The stored value is a colon-separated list of option values to check in the multi-select
        ' list. Values with no matching item are skipped, so options that are no longer present do
        ' not cause an error.
        If Session("HideAuthenticationOptions").ToString <> "" Then

            Dim strHideAuthenticationOptions As String() = Session("HideAuthenticationOptions").Split(":")

            ' Selecting an item by value and then checking the selected item is how each stored
            ' value gets its checkbox ticked. Each pass moves the selection, while the checks add
            ' up.
            Option_Count = 0

            ' A single stored option is selected and checked directly, when an item with its value
            ' still exists.
            If strHideAuthenticationOptions.Count = 1 Then
                ' The existence check comes first because setting SelectedValue to a value that is
                ' not in the list would leave SelectedItem pointing at some other item or at
                ' nothing.
                If Me.HideAuthenticationOptions.FindItemByValue(strHideAuthenticationOptions(0).ToString) IsNot Nothing Then
                    Me.HideAuthenticationOptions.SelectedValue = strHideAuthenticationOptions(0)
                    Me.HideAuthenticationOptions.SelectedItem.Checked = True
                End If
            Else
                ' The loop does the same for each stored value in order. After it ends,
                ' SelectedValue holds the last value that matched, and every matched item is
                ' checked.
                For Option_Count = 0 To strHideAuthenticationOptions.Count - 1

                    If Me.HideAuthenticationOptions.FindItemByValue(strHideAuthenticationOptions(Option_Count).ToString) IsNot Nothing Then  ' This is required as any of the options could have been uninstalled - Smart card, Safenet etc
                        Me.HideAuthenticationOptions.SelectedValue = strHideAuthenticationOptions(Option_Count)
                        Me.HideAuthenticationOptions.SelectedItem.Checked = True
                    End If
                Next
            End If

        End If

        ' Only the first three assignments in the loop use row values directly, without ToString.
        ' Every row overwrites the same boxes, so the last row's values are the ones shown.
        Dim dt As New Data.DataTable
        dt = Passwordstate.SystemSetting.QueryDuoSettings

        For Each dr As Data.DataRow In dt.Rows
            Me.DuoIntegrationKey.Text = dr("DuoIntegrationKey")

            ' Same text-mode rule as the other secret key box above: plain Text in single-line
            ' mode, the value attribute in password mode.
            If Me.DuoSecretKey.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine Then
                Me.DuoSecretKey.Text = dr("DuoSecretKey")
            Else
                Me.DuoSecretKey.Attributes.Add("value", dr("DuoSecretKey"))
            End If

            Me.DuoAPIHostName.Text = dr("DuoAPIHostName")
        Next
        ' These two settings come from the session and are set once, outside the row loop.
        Me.DuoUsernameReadOnly.SelectedValue = Session("DuoUsernameReadOnly")
        Me.ShowDomainsLoginScreens.SelectedValue = Session("ShowDomainsLoginScreens")
        dt.Dispose()

        ' This runs after the authentication option was first set from the session, and it
        ' overrides only the displayed choice. If anonymous access is enabled and the stored
        ' option is "0", the list shows "1" instead. The session value itself is not changed.
        If Session("ADAnonymousEnabled") = True AndAlso Session("SystemWideAuthenticationOption") = "0" Then
            Me.AuthenticationOption.SelectedValue = "1"
        End If

        Dim dt1 As New Data.DataTable
        ' One table variable is reused for the SAML, RADIUS and user acceptance policy queries in
        ' turn. Each loop copies its values into controls before the next query replaces the
        ' table.
        dt1 = Passwordstate.SystemSetting.QuerySAMLSettings

        ' Each row fills three parallel groups of fields (standard, mobile and a third set with
        ' the HA prefix) plus the NameID choice. The last row wins if there are several.
        For Each dr As Data.DataRow In dt1.Rows
            Me.SAMLCertType.SelectedValue = dr("SAMLCertType").ToString
            Me.SAMLCertificate.Text = dr("SAMLCertificate").ToString
            Me.SAMLIDPTargetURL.Text = dr("SAMLIDPTargetURL").ToString
            Me.SAMLIDPIssuerURL.Text = dr("SAMLIDPIssuerURL").ToString

            Me.MobileSAMLCertType.SelectedValue = dr("MobileSAMLCertType").ToString
            Me.MobileSAMLCertificate.Text = dr("MobileSAMLCertificate").ToString
            Me.MobileSAMLIDPTargetURL.Text = dr("MobileSAMLIDPTargetURL").ToString
            Me.MobileSAMLIDPIssuerURL.Text = dr("MobileSAMLIDPIssuerURL").ToString

            Me.HASAMLCertType.SelectedValue = dr("HASAMLCertType").ToString
            Me.HASAMLCertificate.Text = dr("HASAMLCertificate").ToString
            Me.HASAMLIDPTargetURL.Text = dr("HASAMLIDPTargetURL").ToString
            Me.HASAMLIDPIssuerURL.Text = dr("HASAMLIDPIssuerURL").ToString

            Me.SAMLAudienceRestriction.Text = dr("SAMLAudienceRestriction").ToString
            Me.HASAMLAudienceRestriction.Text = dr("HASAMLAudienceRestriction").ToString
            Me.MobileSAMLAudienceRestriction.Text = dr("MobileSAMLAudienceRestriction").ToString

            Me.SAMLNameID.SelectedValue = dr("SAMLNameID").ToString
        Next

        dt1 = Passwordstate.SystemSetting.QueryRADIUSSettings

        ' The RADIUS fields are filled from the last row returned. With no rows, they keep their
        ' current values.
        For Each dr As Data.DataRow In dt1.Rows
            Me.RADIUSServerIP.Text = dr("RADIUSServerIP").ToString
            Me.RADIUSServerPort.Text = dr("RADIUSServerPort").ToString
            Me.RADIUSSecret.Text = dr("RADIUSSecret").ToString
            Me.RADIUSRetries.Text = dr("RADIUSRetries").ToString
            Me.RADIUSSendTimeout.Text = dr("RADIUSSendTimeout").ToString
            Me.RADIUSReceiveTimeout.Text = dr("RADIUSReceiveTimeout").ToString
            Me.RADIUSTTL.Text = dr("RADIUSTTL").ToString
        Next
        dt1.Dispose()

        Me.VirtualMachineType.SelectedValue = Session("VirtualMachineType")

        Me.ManagedHostOfflineDays.Text = Session("ManagedHostOfflineDays")
        Me.ManagedHostOfflineProcess.SelectedValue = Session("ManagedHostOfflineProcess")
        Me.UnmanagedHostOfflineDays.Text = Session("UnmanagedHostOfflineDays")
        Me.UnmanagedHostOfflineProcess.SelectedValue = Session("UnmanagedHostOfflineProcess")
        Me.HBPingRequests.Text = Session("HBPingRequests")
        Me.HBPingTimeout.Text = Session("HBPingTimeout")
        Me.HBOpenPortTimeout.Text = Session("HBOpenPortTimeout")
        Me.PingPacketSize.Text = Session("PingPacketSize")
        Me.OpenTimeout.Text = Session("OpenTimeout")
        Me.OperationTimeout.Text = Session("OperationTimeout")

        Me.UAPComboBox.SelectedValue = Session("PolicyAlertOption")

        dt1 = Passwordstate.SystemSetting.QueryUserAcceptancePolicy

        ' An empty policy table is treated as a missing record. The calling page and method are
        ' stored in the session for the error page, for example as "Page = " plus the request path
        ' plus ", Method = PopulateFields".
        If dt1.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString
            ' Passing False does not end the response, so the rest of this method still runs and
            ' fills the remaining controls before the redirect takes effect.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As Data.DataRow In dt1.Rows

                ' A new sanitizer is made for each row. The policy HTML is passed through it
                ' before being loaded into the editor.
                Dim dtSanitizer As New Ganss.XSS.HtmlSanitizer
                RadEditor1.Content = dtSanitizer.Sanitize(dr("UserAcceptancePolicy").ToString)
            Next
        End If
        dt1.Dispose()

        Me.MobileAccessEnabled.SelectedValue = Session("MobileAccessEnabled")

        ' Turning mobile access off forces the default mobile permission to False and locks it.
        ' Otherwise the stored default is loaded and the control is unlocked.
        If Session("MobileAccessEnabled") = "False" Then
            Me.MobileAccessPermissionsDefault.SelectedValue = False
            Me.MobileAccessPermissionsDefault.Enabled = False
        Else
            Me.MobileAccessPermissionsDefault.SelectedValue = Session("MobileAccessPermissionsDefault")
            Me.MobileAccessPermissionsDefault.Enabled = True
        End If

        Me.MobileAuthenticationOption.SelectedValue = Session("MobileAuthenticationOption")
        Me.MobileAccessPinCodeLength.SelectedValue = Session("MobileAccessPinCodeLength")
        Me.MobileTimeout.Text = Session("MobileTimeout")
        Me.MobileBrutForceAttempts.Text = Session("MobileBrutForceAttempts")
        Me.MobileTheme.SelectedValue = Session("MobileTheme")
        Me.CheckForNewUpdates.SelectedValue = Session("CheckForNewUpdates")
        Me.ShowNewBuildsTo.SelectedValue = Session("ShowNewBuildsTo")

        Me.PageTitle.Text = Session("PageTitle")
        Me.HeaderColumnPadding.Text = Session("HeaderColumnPadding")

        ' Each image falls back to a built-in default file when no custom file name is stored.
        ' Custom files are looked up in the same folder as the default.
        If Session("CustomLogoFileName").ToString <> "" Then
            Me.PasswordstateLogo.Attributes("src") = "/images/logos/" & Session("CustomLogoFileName").ToString
        Else
            Me.PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
        End If

        Me.DialogTitle.Text = Session("DialogTitle")
        If Session("DialogLogoFileName").ToString <> "" Then
            Me.DialogLogo.Attributes("src") = "/images/logos/" & Session("DialogLogoFileName").ToString
        Else
            Me.DialogLogo.Attributes("src") = "/images/logos/dialog_logo.png"
        End If

        If Session("MobileLogoFileName").ToString <> "" Then
            Me.MobileLogo.Attributes("src") = "/mobile/images/" & Session("MobileLogoFileName").ToString
        Else
            Me.MobileLogo.Attributes("src") = "/mobile/images/mobilelogo.png"
        End If

        ' With no background file, the image source is cleared and the element is hidden. The
        ' inline style is rewritten in both cases so only its display part changes.
        If Session("BackgroundFileName").ToString <> "" Then
            Me.LoginScreenBackground.Attributes("src") = "/images/logos/" & Session("BackgroundFileName").ToString
            Me.LoginScreenBackground.Attributes.Add("style", "display: block; width:100%; height: 100%;")
        Else
            Me.LoginScreenBackground.Attributes("src") = ""
            Me.LoginScreenBackground.Attributes.Add("style", "display: none; width:100%; height: 100%;")
        End If

        Me.MobileTitle.Text = Session("MobileTitle")
        Me.ShowBuilNoToAllUsers.SelectedValue = Session("ShowBuilNoToAllUsers")
        Me.HACheckForImages.Text = Session("HACheckForImages").ToString
        Me.SendHAAccessEmail.SelectedValue = Session("SendHAAccessEmail").ToString

        ' Get AllowedIPRanges, if any
        Dim AllowedIPRanges As String
        ' The general, API and emergency allowed ranges are all read into the same local variable
        ' in turn. Each list is written one entry per line, the same way as the forwarded
        ' addresses above.
        AllowedIPRanges = Passwordstate.Common.QueryAllowedIPRanges()

        If AllowedIPRanges <> "" Then

            Dim allowedIPRangesToStringArray As String()
            allowedIPRangesToStringArray = AllowedIPRanges.Trim().Split(",")

            ' Add items to text box
            For Each AllowedIPRange In allowedIPRangesToStringArray
                Me.AllowedIPRanges.Text += AllowedIPRange.Trim + ControlChars.Cr
            Next
            Me.AllowedIPRanges.Text = Me.AllowedIPRanges.Text.TrimEnd(vbCrLf)

        End If

        Me.DeniedIPAuthOption.SelectedValue = Session("DeniedIPAuthOption")
        Me.RemoteInactivityTimeout.Text = Session("RemoteInactivityTimeout")

        ' Get APIAllowedIPRanges, if any
        AllowedIPRanges = Passwordstate.Common.QueryAPIAllowedIPRanges()

        ' Same split, trim and one-per-line layout, applied to the API ranges box.
        If AllowedIPRanges <> "" Then

            Dim allowedIPRangesToStringArray As String()
            allowedIPRangesToStringArray = AllowedIPRanges.Trim().Split(",")

            ' Add items to text box
            For Each AllowedIPRange In allowedIPRangesToStringArray
                Me.APIAllowedIPRanges.Text += AllowedIPRange.Trim + ControlChars.Cr
            Next
            Me.APIAllowedIPRanges.Text = Me.APIAllowedIPRanges.Text.TrimEnd(vbCrLf)

        End If

        ' Get EmergencyAllowedIPRanges, if any
        AllowedIPRanges = Passwordstate.Common.QueryEmergencyAccessAllowedIPRanges()

        ' Same layout again, for the emergency access ranges box.
        If AllowedIPRanges <> "" Then

            Dim allowedIPRangesToStringArray As String()
            allowedIPRangesToStringArray = AllowedIPRanges.Trim().Split(",")

            ' Add items to text box
            For Each AllowedIPRange In allowedIPRangesToStringArray
                Me.EmergencyAllowedIPRanges.Text += AllowedIPRange.Trim + ControlChars.Cr
            Next
            Me.EmergencyAllowedIPRanges.Text = Me.EmergencyAllowedIPRanges.Text.TrimEnd(vbCrLf)

        End If

        Dim dtAPIKeys As Data.DataTable = New Data.DataTable
        Me.PreventAPIKeyQS.SelectedValue = Session("PreventAPIKeyQS")
        Me.AllowPreventAuditing.SelectedValue = Session("AllowPreventAuditing")
        Me.AnonAPIAllowed.SelectedValue = Session("AnonAPIAllowed")
        Me.WinAPIAllowed.SelectedValue = Session("WinAPIAllowed")

        ' Get SystemSettings Entry
        dtAPIKeys = Passwordstate.SystemSetting.QuerySystemSettingsAPIKeys()

        ' With no rows, the API key boxes are left as they are. Otherwise the last row's four keys
        ' are shown.
        If dtAPIKeys.Rows.Count = 0 Then
        Else
            For Each dr As Data.DataRow In dtAPIKeys.Rows

                Me.APIKey.Text = dr("APIKey").ToString
                Me.HostsAPIKey.Text = dr("HostsAPIKey").ToString
                Me.PasswordGeneratorAPIKey.Text = dr("PasswordGeneratorAPIKey").ToString
                Me.ReportingAPIKey.Text = dr("ReportingAPIKey").ToString
            Next
        End If
        dtAPIKeys.Dispose()

        Me.TrackingCodePosition.SelectedValue = Session("TrackingCodePosition")
        ' The tracking code is only loaded into the editor when a position other than "0" is
        ' stored. With "0", the editor keeps its markup content.
        If Session("TrackingCodePosition") <> "0" Then
            Me.editor.InnerText = Passwordstate.SystemSetting.QueryUsageTrackingCode()
        End If


    End Sub

End Class
