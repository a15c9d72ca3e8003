Imports System.IO

''' <summary>Saving the settings, and what a save refuses.</summary>
Public Class SaveTests

    Public Sub New()
        TestDatabase.Reset()
    End Sub

    ''' <summary>
    ''' Arguments are read as name, value pairs. For example, Changes("A", "1", "B", "2") gives {A:
    ''' 1, B: 2}. A repeated name keeps its last value, and an odd count throws on the final pairs(i
    ''' + 1).
    ''' </summary>
    Private Shared Function Changes(ParamArray pairs As String()) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        For i = 0 To pairs.Length - 1 Step 2
            result(pairs(i)) = pairs(i + 1)
        Next
        Return result
    End Function

    <Fact>
    Public Sub SavedValuesAreStoredAndShownAgain()
        Dim page = PageSession.Admin()

        ' Names ending in $n are single boxes of a checkbox list. "on" is what a browser posts for
        ' a ticked box that has no value attribute.
        page.Post("SaveButton", Changes("InactivityTimeout", "33", "CodePage", "koi8-r", "ForceSSL", "True", "RADIUSServerIP", "192.0.2.20",
                                        "APIAllowedIPRanges", "10.1.1.1" & vbCrLf & "10.1.1.2", "SelfDestructDefaultPassphrase", "secret phrase",
                                        "ScramblePadMinPinLength", "6", "ShowRecentActivityGridTo$3", "True",
                                        "HideAuthenticationOptions$3", "on", "HideAuthenticationOptions$5", "on",
                                        "SiteURL", "https://vault.example.test:8443", "NestedPasswordLists", "True"))

        ' 'False' marks a save that stays on the page; the save-and-close test below expects
        ' 'True'.
        Assert.Contains("SystemSettingsSaved('False');", page.Html)
        Assert.Equal("33", TestDatabase.Setting("InactivityTimeout"))
        ' The two lines posted with CRLF between them are stored joined by a comma.
        Assert.Equal("10.1.1.1,10.1.1.2", TestDatabase.Setting("APIAllowedIPRanges"))
        Assert.Equal("True:True:True:True:True", TestDatabase.Setting("ShowRecentActivityGridTo"))
        ' The ticked boxes are stored as their list indexes joined by colons: boxes 3 and 5 give
        ' "3:5".
        Assert.Equal("3:5", TestDatabase.Setting("HideAuthenticationOptions"))
        ' A new site address joins the browser extension's ignored sites; switching nested lists on turns LOD off.
        Assert.Equal("vault.example.test", TestDatabase.Scalar("SELECT ""URL"" FROM ignoredurls WHERE ""SystemWide"" = 'True'"))
        ' count(*) comes back from PostgreSQL as a bigint, so the expected value is the Long 0L.
        Assert.Equal(0L, TestDatabase.Scalar("SELECT count(*) FROM users WHERE ""LOD"""))
        ' A new session reads the stored values from the server, not from the form this test
        ' posted.
        Dim reopened = PageSession.Admin()
        Assert.Equal("33", reopened.Value("InactivityTimeout"))
        Assert.Equal("koi8-r", reopened.Value("CodePage"))
        Assert.Equal("True", reopened.Value("ForceSSL"))
        Assert.Equal("192.0.2.20", reopened.Value("RADIUSServerIP"))
        Assert.Equal("secret phrase", reopened.Value("SelfDestructDefaultPassphrase"))
        Assert.Equal("6", reopened.Value("ScramblePadMinPinLength"))
        Assert.Equal({"HideAuthenticationOptions$3", "HideAuthenticationOptions$5"}, reopened.Document.QuerySelectorAll("#HideAuthenticationOptions input[checked]").Select(Function(box) box.GetAttribute("name")).ToArray())
    End Sub

    <Fact>
    Public Sub SaveAndCloseSavesThenLeavesThePage()
        Dim page = PageSession.Admin()

        page.Post("SaveCloseButton", Changes("PageTitle", "Vault"))

        Assert.Contains("SystemSettingsSaved('True');", page.Html)
        Assert.Equal("Vault", TestDatabase.Setting("PageTitle"))
    End Sub

    <Fact>
    Public Sub ASaveWithAMistakeStoresNothingAndSaysWhy()
        ' Each key is text the alert must contain. Each value packs a field name and its value,
        ' separated by "|".
        Dim mistakes = New Dictionary(Of String, String)() From {
            {"Please do not specify any IP Addresses", "AllowedIPRanges|10.0.0.1" & vbCrLf & "*.*.*.*"},
            {"valid number for the ScramblePad Pin Length", "ScramblePadMinPinLength|four"},
            {"DUO API Settings", "AuthenticationOption|14"},
            {"AuthAnvil Server Settings", "DeniedIPAuthOption|11"},
            {"RADIUS Settings", "DeniedIPAuthOption|21"},
            {"default Passphrase for the Self Destruct", "SelfDestructForcePassphrase|True"}}
        For Each mistake In mistakes
            Dim field = mistake.Value.Split("|"c)
            ' A new session for each case keeps one failed post from feeding its fields into the
            ' next.
            Dim page = PageSession.Admin()
            ' InactivityTimeout 99 is posted with every bad value. It would replace the seeded 20
            ' if any part of the refused save were stored.
            page.Post("SaveButton", Changes(field(0), field(1), "InactivityTimeout", "99"))

            Assert.Contains(page.Alerts(), Function(alert) alert.Contains(mistake.Key))
            Assert.DoesNotContain("SystemSettingsSaved('", page.Html)
        Next
        Assert.Equal("20", TestDatabase.Setting("InactivityTimeout"))

        ' Under forms-based sign-in the same option is labelled "Forms and RADIUS Authentication".
        TestDatabase.Execute("UPDATE systemsettings SET ""FormsBasedAuthentication"" = 'True'")
        Dim forms = PageSession.Admin()
        forms.Post("SaveButton", Changes("DeniedIPAuthOption", "21", "InactivityTimeout", "99"))
        Assert.Contains(forms.Alerts(), Function(alert) alert.Contains("RADIUS Settings"))
        Assert.Equal("20", TestDatabase.Setting("InactivityTimeout"))

        Dim longPolicy = PageSession.Admin()
        ' With 5001 characters the save ends in a redirect. PageSession turns off automatic
        ' redirects, so the 302 and its Location header stay visible.
        longPolicy.Post("SaveButton", Changes("RadEditor1", New String("x"c, 5001), "InactivityTimeout", "99"))
        Assert.Equal(302, CInt(longPolicy.Response.StatusCode))
        Assert.StartsWith("/error/fieldlengtherror.aspx", longPolicy.Response.Headers.Location.OriginalString)
        Assert.Equal("20", TestDatabase.Setting("InactivityTimeout"))
    End Sub

    <Fact>
    Public Sub TheSelfDestructSiteGetsTheSettingsAndTheChosenGalleryImage()
        ' The path climbs five folders from the test output folder to the run folder. The file is
        ' deleted first, which does not fail if it is absent, so the read below shows only this
        ' save's payload.
        Dim received = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "run", "selfdestruct-received.json")
        File.Delete(received)
        Dim page = PageSession.Admin()

        ' Gallery index 1 is expected to reach the site as background2.png.
        page.Post("SaveButton", Changes("BrandingImageIndex", "1", "SelfDestructCSSFile", "gray.css"))

        Assert.Contains("SystemSettingsSaved('False');", page.Html)
        ' The exact string is compared, so key order and the FIPSMode entry matter too.
        Assert.Equal("{""BackgroundImage"":""background2.png"",""CSSFile"":""gray.css"",""FIPSMode"":""False""}", File.ReadAllText(received))
        Assert.Equal("background2.png", TestDatabase.Scalar("SELECT ""SelfDestructBackgroundImage"" FROM selfdestructsettings"))

        ' A site that does not answer: the settings are stored all the same, and the alert names the address tried.
        Dim failing = PageSession.Admin()
        failing.Post("SaveButton", Changes("SelfDestructURL", "http://127.0.0.1:9/sd/"))
        Assert.Contains(failing.Alerts(), Function(alert) alert.Contains("error communicating with the Self Destruct Message Site on the URL of 'http://127.0.0.1:9/sd/'"))
        ' With no SystemSettingsSaved call in the page, the failure is reported even though the
        ' settings are stored.
        Assert.DoesNotContain("SystemSettingsSaved('", failing.Html)
        Assert.Equal("http://127.0.0.1:9/sd/", TestDatabase.Scalar("SELECT ""SelfDestructURL"" FROM selfdestructsettings"))
    End Sub

    <Fact>
    Public Sub TheTrackingCodeIsKeptOnlyWithAPosition()
        Dim page = PageSession.Admin()
        page.Post("SaveButton", Changes("TrackingCodePosition", "2", "HiddenUsageTrackingCode", "<script>track();</script>"))

        Assert.Equal("<script>track();</script>", TestDatabase.Setting("UsageTrackingCode"))
        Dim reopened = PageSession.Admin()
        Assert.Equal("2", reopened.Value("TrackingCodePosition"))
        ' The stored script comes back as the text of the editor element, not as markup.
        Assert.Equal("<script>track();</script>", reopened.Document.GetElementById("editor").TextContent)

        ' The same code is posted again, but position 0 stores an empty string.
        reopened.Post("SaveButton", Changes("TrackingCodePosition", "0", "HiddenUsageTrackingCode", "<script>track();</script>"))
        Assert.Equal("", TestDatabase.Setting("UsageTrackingCode"))
    End Sub

End Class
