' Checks and saves the system settings page. Both save buttons run PreCheckSettingsOkay and call
' SaveSystemSettings only when it returns True; only Save & Close passes True. The check reads the
' two authentication choices by their displayed text and requires the matching provider field to
' be filled in. It also rejects catch-all IP wildcards and a forced self-destruct passphrase that
' has no default. FormatSyslogDate previews the current time in the typed syslog format.
Imports System.Net.Mail
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI


Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page


    Public Sub FormatSyslogDate()
        ' The output is HTML-encoded because the user types the format string and it is echoed
        ' back into a label.
        SysLogDateExample.Text = Web.HttpUtility.HtmlEncode(Now.ToString(SyslogDateFormat.Text.ToString()))
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        If PreCheckSettingsOkay() Then
            SaveSystemSettings(False)
        End If
    End Sub

    Protected Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click
        If PreCheckSettingsOkay() Then
            SaveSystemSettings(True)
        End If
    End Sub

    Public Function PreCheckSettingsOkay() As Boolean
        ' No check returns early; every failing check raises its own alert, and the flag only ever
        ' moves from True to False.
        Dim CurrentlyOkayToProceed As Boolean = True
        ' Matching is on the list item's visible text, so renaming an item in the markup silently
        ' drops it from these checks. Only the URL is required for AuthAnvil options.
        If AuthenticationOption.SelectedItem.Text = "Manual AD and AuthAnvil Authentication" Or AuthenticationOption.SelectedItem.Text = "AuthAnvil Authentication" Or AuthenticationOption.SelectedItem.Text = "Forms and AuthAnvil Authentication" Then
            If AuthAnvilURL.Text = "" Then
                CurrentlyOkayToProceed = False
                RadAjaxManager1.Alert("Please ensure your AuthAnvil Server Settings are specified correctly on the Authentication Options tab before continuing.")
            End If
        End If
        If AuthenticationOption.SelectedItem.Text = "Manual AD and Duo Authentication" Or AuthenticationOption.SelectedItem.Text = "Duo Authentication" Or AuthenticationOption.SelectedItem.Text = "Forms and Duo Authentication" Then
            If DuoAPIHostName.Text = "" Then
                CurrentlyOkayToProceed = False
                RadAjaxManager1.Alert("Please ensure your DUO API Settings are specified correctly on the Authentication Options tab before continuing.")
            End If
        End If
        ' The same provider rules are applied to the option used for denied IPs.
        If DeniedIPAuthOption.SelectedItem.Text = "Manual AD and AuthAnvil Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "AuthAnvil Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "Forms and AuthAnvil Authentication" Then
            If AuthAnvilURL.Text = "" Then
                CurrentlyOkayToProceed = False
                RadAjaxManager1.Alert("Please ensure your AuthAnvil Server Settings are specified correctly on the Authentication Options tab before continuing.")
            End If
        End If
        If DeniedIPAuthOption.SelectedItem.Text = "Manual AD and Duo Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "Duo Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "Forms and Duo Authentication" Then
            If DuoAPIHostName.Text = "" Then
                CurrentlyOkayToProceed = False
                RadAjaxManager1.Alert("Please ensure your DUO API Settings are specified correctly on the Authentication Options tab before continuing.")
            End If
        End If
        ' RADIUS settings are checked only for the denied-IP option, not for the main
        ' authentication option.
        If DeniedIPAuthOption.SelectedItem.Text = "Manual AD and RADIUS Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "RADIUS Authentication" Or DeniedIPAuthOption.SelectedItem.Text = "Forms and RADIUS Authentication" Then
            If RADIUSServerIP.Text = "" Then
                CurrentlyOkayToProceed = False
                RadAjaxManager1.Alert("Please ensure your RADIUS Settings are specified correctly on the Authentication Options tab before continuing.")
            End If
        End If
        ' This is a substring match, so any field containing the pattern fails, even if it is only
        ' one entry among several ranges.
        If AllowedIPRanges.Text.Contains("*.*.*.*") Or APIAllowedIPRanges.Text.Contains("*.*.*.*") Or EmergencyAllowedIPRanges.Text.Contains("*.*.*.*") Or XForwardedAddresses.Text.Contains("*.*.*.*") Then
            CurrentlyOkayToProceed = False
            RadAjaxManager1.Alert("Please do not specify any IP Addresses any fields in the format of *.*.*.* - these IP Address fields are to restrict access, not allow access for all IP Addresses.")
        End If
        ' The radio list's value is compared as the string "True".
        If SelfDestructForcePassphrase.SelectedValue = "True" And SelfDestructDefaultPassphrase.Text = "" Then
            CurrentlyOkayToProceed = False
            RadAjaxManager1.Alert("You must specify a default Passphrase for the Self Destruct Message feature.")
        End If
        ' The result is returned by assigning to the function name.
        PreCheckSettingsOkay = CurrentlyOkayToProceed
    End Function

End Class
