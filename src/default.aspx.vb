' Code-behind for an administrator settings page that fills its controls on the first request and
' restores client-dependent display state on postbacks. Page_Load checks the session and the
' security-admin role, then calls the helpers that load password strength policies, password
' generators and locales from data or the runtime into Telerik combo boxes. Session values decide
' which authentication choices are shown, relabelled or enabled, which colours seed the palette
' previews, and whether saving is allowed. On postback, hidden text fields carry logo and
' background file names so the preview images can be rebuilt from them.
Imports System.Web
Imports Telerik.Web.UI
Imports System.IO
Imports System.Globalization
Imports System.Linq
Imports Passwordstate.Security
Imports Passwordstate
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Drawing
Imports AngleSharp.Parser.Html
Imports HtmlSanitizer
Imports System.Threading

Partial Public Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs setup only on the first request; on postbacks it only re-applies visual state that
    ''' depends on values posted back by the client.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' The returned styling markup is written into the head literal after a newline, so it
            ' starts on its own line in the rendered page.
            litHead.Text = System.Environment.NewLine & Common.ReturnCSSStyling()

            ' Redirect with True ends the response, so users without the role never reach the
            ' population code below.
            If Not SecurityAdmin.QueryIfSecurityAdminRole("PS System Settings") Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            ' On the first load the generator list is built with True, so the personal-generator
            ' choice comes from the session value and not from the PreventPersonalGenerator
            ' control.
            QueryPasswordStrengthPolicies()
            QueryPasswordGenerators(True)
            PopulateLocaleCombobox()
            PopulateFields()

            ' Under forms-based authentication, choices named after Active Directory are
            ' relabelled as Forms choices or hidden. Each FindItemByText call depends on the exact
            ' item text in the markup; if an item is renamed there, the lookup finds nothing and
            ' the property assignment fails.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                AuthenticationOption.Items.FindItemByText("Duo Authentication").Text = "Forms and Duo Authentication"
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                AuthenticationOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                AuthenticationOption.Items.FindItemByText("YubiKey Authentication").Text = "Forms and YubiKey Authentication"
                ' Manual AD and Separate Password choices are only hidden, not removed, so they
                ' still exist in the item collection for any later lookup by text.
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and YubiKey Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Separate Password").Visible = False

                ' Mobile authentication through Active Directory has no forms equivalent here, so
                ' it is hidden and not relabelled.
                MobileAuthenticationOption.Items.FindItemByText("Active Directory Authentication").Visible = False

                ' Only the passthrough choice is relabelled in HideAuthenticationOptions; no other
                ' item texts in that list are changed.
                HideAuthenticationOptions.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"

                ' The whole Active Directory tab is hidden, because its settings do not apply when
                ' sign-in is forms based.
                RadTabStrip1.FindTabByText("Active Directory Options").Visible = False

                ' DeniedIPAuthOption is given the same relabelling and hiding as
                ' AuthenticationOption, so both lists offer the same forms-based choices.
                DeniedIPAuthOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                DeniedIPAuthOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                DeniedIPAuthOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                DeniedIPAuthOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                DeniedIPAuthOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                DeniedIPAuthOption.Items.FindItemByText("Duo Authentication").Text = "Forms and Duo Authentication"
                DeniedIPAuthOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                DeniedIPAuthOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                DeniedIPAuthOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                DeniedIPAuthOption.Items.FindItemByText("YubiKey Authentication").Text = "Forms and YubiKey Authentication"
                DeniedIPAuthOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Duo Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and YubiKey Authentication").Visible = False
                DeniedIPAuthOption.Items.FindItemByText("Separate Password").Visible = False

                ' Mobile choices carry an "AD and" prefix, which is swapped for "Forms and" so the
                ' wording matches the main list.
                MobileAuthenticationOption.Items.FindItemByText("AD and Mobile Pin Number").Text = "Forms and Mobile Pin Number"
                MobileAuthenticationOption.Items.FindItemByText("AD and Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                MobileAuthenticationOption.Items.FindItemByText("AD and AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and Google Authenticator").Text = "Forms and Google Authenticator"
                MobileAuthenticationOption.Items.FindItemByText("AD and Duo Authentication").Text = "Forms and Duo Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and One-Time Password").Text = "Forms and One-Time Password"
                MobileAuthenticationOption.Items.FindItemByText("AD and RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and SecurID Authentication").Text = "Forms and SecurID Authentication"
                MobileAuthenticationOption.Items.FindItemByText("AD and YubiKey Authentication").Text = "Forms and YubiKey Authentication"
            Else
                ' Without forms-based authentication, the forms account choice for mobile sign-in
                ' is hidden instead.
                MobileAuthenticationOption.Items.FindItemByText("Forms Account Authentication").Visible = False
            End If

            ' With anonymous access enabled in IIS, only the Manual AD options are left
            ' selectable. These lookups use the original markup texts, so they are skipped
            ' under forms-based authentication, where the items were relabelled above.
            If Session("ADAnonymousEnabled") = True AndAlso Not (HttpContext.Current.Session("FormsBasedAuthentication") = True) Then
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").ToolTip = "Anonymous Authentication for the site in IIS needs to be disabled in order to use this Authentication option."
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Duo Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("One-Time Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("YubiKey Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and YubiKey Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Separate Password").Enabled = False

                DeniedIPAuthOption.Items.FindItemByText("Google Authenticator").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("Duo Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("One-Time Password").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("RADIUS Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("YubiKey Authentication").Enabled = False
                DeniedIPAuthOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and Duo Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Manual AD and YubiKey Authentication").Enabled = True
                DeniedIPAuthOption.Items.FindItemByText("Separate Password").Enabled = False
            End If

            ' The session's base colour string is used twice: as a CSS background on the logo div
            ' and, parsed by ColorTranslator.FromHtml, as the palette's selected colour. For
            ' example "#336699" becomes a Color with red 0x33, green 0x66 and blue 0x99.
            LogoBaseColorDiv.Style.Add("background-color", Session("BaseColor"))
            BasePalettePreview.SelectedColor = ColorTranslator.FromHtml(Session("BaseColor"))
            BackgroundPalettePreview.SelectedColor = ColorTranslator.FromHtml(Session("BackgroundColor"))

            ' A link carrying SelectedTab=SelfDestruct opens the page on that tab. The tab and its
            ' page view are selected separately, because the tab strip and multipage are separate
            ' controls.
            If Request.QueryString("SelectedTab") = "SelfDestruct" Then
                RadTabStrip1.FindTabByText("Self Destruct Messages").Selected = True
                RadMultiPage1.FindPageViewByID("SelfDestructPageView").Selected = True
            End If

            ' On a passive node every save path is switched off: the buttons are disabled and
            ' restyled, their client click script is removed so no client-side handler runs, and
            ' the uploads are disabled.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
                SaveCloseButton.Enabled = False
                SaveCloseButton.OnClientClick = Nothing
                SaveCloseButton.CssClass = "stLink2_Disabled"
                RestoreLogoButton.Enabled = False
                AsyncUpload1.Enabled = False
                AsyncUpload2.Enabled = False
            End If

        Else
            ' On postback the mailbox settings panel is shown again when mailbox sending is
            ' selected. The posted password text is written back into the input's value attribute
            ' so the field stays filled after the round trip.
            If UseMailboxtoSend.SelectedValue = "True" Then
                MailboxSettings.Style("Display") = "block"
                Password.Attributes.Add("value", Password.Text)
            End If

            ' Each preview image is rebuilt from its hidden file-name field, falling back to the
            ' default image when the field is empty. For example "custom.png" gives
            ' "/images/logos/custom.png", while an empty field gives the stock title logo.
            If HiddenTitleLogoFileName.Text <> "" Then
                PasswordstateLogo.Attributes("src") = "/images/logos/" & HiddenTitleLogoFileName.Text
            Else
                PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"
            End If

            If HiddenDialogLogoFileName.Text <> "" Then
                DialogLogo.Attributes("src") = "/images/logos/" & HiddenDialogLogoFileName.Text
            Else
                DialogLogo.Attributes("src") = "/images/logos/dialog_logo.png"
            End If

            ' Mobile logos are served from the mobile images folder and not from the shared logos
            ' folder used by the other previews.
            If HiddenMobileLogoFileName.Text <> "" Then
                MobileLogo.Attributes("src") = "/mobile/images/" & HiddenMobileLogoFileName.Text
            Else
                MobileLogo.Attributes("src") = "/mobile/images/mobilelogo.png"
            End If

            ' The background preview has no default image. With an empty field the src is cleared
            ' and the element is hidden with display: none, while width and height stay the same
            ' so the layout does not shift when it reappears.
            If HiddenBackgroundFileName.Text <> "" Then
                LoginScreenBackground.Attributes("src") = "/images/logos/" & HiddenBackgroundFileName.Text
                LoginScreenBackground.Attributes.Add("style", "display: block; width:100%; height: 100%;")
            Else
                LoginScreenBackground.Attributes("src") = ""
                LoginScreenBackground.Attributes.Add("style", "display: none; width:100%; height: 100%;")
            End If

        End If

    End Sub


    ''' <summary>
    ''' Fills the main and toolbar default-generator combo boxes from the same generator rows.
    ''' UseSessionVariable picks where the personal-generator setting is read: the session on first
    ''' load, or the PreventPersonalGenerator control when the method is called again after a
    ''' change.
    ''' </summary>
    Sub QueryPasswordGenerators(UseSessionVariable As Boolean)

        Dim dt As New DataTable
        Dim count As Integer = 0

        ' Both lists are cleared first, so calling the method again rebuilds them and does not
        ' append duplicate items.
        DefaultPasswordGenerator.Items.Clear()
        DefaultPasswordGeneratorToolbar.Items.Clear()

        dt = PasswordGenerator.QueryPasswordGenerators(New String() {""})

        ' The personal entry (value "0") is added to the main list only when personal generators
        ' are allowed. With two generator rows, the main list holds 3 items when allowed and 2
        ' when prevented, while the toolbar list always holds 3.
        If Not UseSessionVariable Then
            If PreventPersonalGenerator.SelectedValue = "False" Then
                Dim item As New RadComboBoxItem
                item.Text = "My Personal Generator Options"
                item.Value = "0"
                DefaultPasswordGenerator.Items.Add(item)
            End If
        Else
            ' This compares the session value with the string "False", so it relies on the session
            ' holding that exact text.
            If Session("PreventPersonalGenerator") = "False" Then
                Dim item As New RadComboBoxItem
                item.Text = "My Personal Generator Options"
                item.Value = "0"
                DefaultPasswordGenerator.Items.Add(item)
            End If
        End If

        ' I only separately define this item, because for some reason it gets removed from the combobox in the foreach statement below.
        Dim itemToolbar As New RadComboBoxItem
        itemToolbar.Text = "My Personal Generator Options"
        itemToolbar.Value = "0"
        DefaultPasswordGeneratorToolbar.Items.Add(itemToolbar)

        ' An empty generator table records the page and method name in the session as
        ' FunctionCall, then redirects to the not-found page. Passing False does not end the
        ' response, so execution returns here, disposes the table and carries on in Page_Load.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' Each row becomes two separate items, one per combo box, because a single
            ' RadComboBoxItem instance belongs to only one item collection.
            For Each dr As DataRow In dt.Rows
                Dim myItem As RadComboBoxItem
                ' The generator ID becomes the item value, converted to text by VB's implicit
                ' conversion, and the description becomes the hover tooltip.
                myItem = New RadComboBoxItem(dr("GeneratorName").ToString, dr("PasswordGeneratorID"))
                myItem.ToolTip = dr("GeneratorDescription")
                DefaultPasswordGenerator.Items.Add(myItem)

                Dim myItem_ForToolbar As RadComboBoxItem
                myItem_ForToolbar = New RadComboBoxItem(dr("GeneratorName").ToString, dr("PasswordGeneratorID"))
                myItem_ForToolbar.ToolTip = dr("GeneratorDescription")
                DefaultPasswordGeneratorToolbar.Items.Add(myItem_ForToolbar)

                Interlocked.Increment(count)
                count += 1
            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Adds one item per password strength policy to PasswordStrengthComboBox, with the policy ID
    ''' as the value and the policy description as the tooltip. This list is not cleared first, so
    ''' each call adds to any items already there.
    ''' </summary>
    Sub QueryPasswordStrengthPolicies()

        Dim dt As New DataTable
        Dim count As Integer = 0

        dt = PasswordStrengthPolicy.QueryPasswordStrengthPolicy(New String() {""})

        ' Same empty-result handling as the generator list: the session records the call site, and
        ' the redirect does not stop the rest of Page_Load from running.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As DataRow In dt.Rows
                Dim item As New RadComboBoxItem

                Dim myItem As RadComboBoxItem
                myItem = New RadComboBoxItem(dr("PolicyName").ToString, dr("PasswordStrengthPolicyID"))
                myItem.ToolTip = dr("PolicyDescription")
                PasswordStrengthComboBox.Items.Add(myItem)

                Interlocked.Increment(count)
                count += 1
            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Fills the locale combo box with every specific culture known to the runtime, each shown with
    ''' its short date pattern, then sorts the list.
    ''' </summary>
    Sub PopulateLocaleCombobox()

        Dim count As Integer = 0
        ' Combining the flags with Or gathers cultures that match either flag, so neutral
        ' language-only cultures such as "en" are left out.
        Dim cultures() As CultureInfo = System.Globalization.CultureInfo.GetCultures(CultureTypes.SpecificCultures Or CultureTypes.InstalledWin32Cultures)

        For Each culture As CultureInfo In cultures
            Dim myItem As New RadComboBoxItem
            ' The text pairs the display name with its short date pattern, for example "English
            ' (United States) - M/d/yyyy", while the value keeps the culture name, for example
            ' "en-US".
            myItem.Text = culture.DisplayName & " - " & culture.DateTimeFormat.ShortDatePattern
            myItem.Value = culture.Name

            ' Inserting at count, which equals the current number of added items, appends each
            ' culture in turn.
            LocaleComboBox.Items.Insert(count, myItem)
            count += 1
        Next
        ' Sorting after the loop orders the list for display regardless of the order GetCultures
        ' returns.
        LocaleComboBox.Items.Sort()

    End Sub


End Class
