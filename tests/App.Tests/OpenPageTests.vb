''' <summary>What the page shows when it opens.</summary>
Public Class OpenPageTests

    ''' <summary>
    ''' The database is reset for each test. Each test first writes settings straight into the
    ''' tables and then opens a new session. The page is checked after it has read those settings:
    ''' the tab contents, the relabelled and disabled authentication options, the tab chosen from
    ''' the query string, and the disabled save controls on a passive node. One test signs in
    ''' without the role and expects a redirect instead of the page.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    <Fact>
    Public Sub EveryTabIsFilledFromTheDatabase()
        ' The settings are written before the session opens, because the page reads them when it
        ' loads.
        TestDatabase.Execute("UPDATE systemsettings SET ""InactivityTimeout"" = '45', ""CodePage"" = 'koi8-r', ""AllowedIPRanges"" = '10.0.0.1, 10.0.0.2', ""MB_SendViaMB"" = 'True', ""MB_UserName"" = 'mailer'")
        TestDatabase.Execute("UPDATE radiussettings SET ""RADIUSServerIP"" = '192.0.2.10'")
        TestDatabase.Execute("UPDATE apikeys SET ""HostsAPIKey"" = 'fedcba9876543210fedcba9876543210'")
        TestDatabase.Execute("UPDATE useracceptancepolicy SET ""UserAcceptancePolicy"" = '<p>Policy text</p><script>alert(1)</script>'")

        Dim page = PageSession.Admin()

        Assert.Equal(200, CInt(page.Response.StatusCode))
        Assert.Equal("45", page.Value("InactivityTimeout"))
        Assert.Equal("koi8-r", page.Value("CodePage"))
        Assert.Equal("10.0.0.1" & vbLf & "10.0.0.2", page.Value("AllowedIPRanges"))
        Assert.Equal("mailer", page.Value("UserName"))
        Assert.Equal("192.0.2.10", page.Value("RADIUSServerIP"))
        Assert.Equal("fedcba9876543210fedcba9876543210", page.Value("HostsAPIKey"))
        Assert.Equal("http://127.0.0.1:8091/selfdestruct", page.Value("SelfDestructURL"))
        Assert.Equal("1", page.Value("PasswordStrengthComboBox"))
        ' The generator list must hold the values 0, 1 and 2 in that order.
        Assert.Equal({"0", "1", "2"}, page.Document.QuerySelectorAll("#DefaultPasswordGenerator option").Select(Function(o) o.GetAttribute("value")).ToArray())
        ' The stored policy is sanitised before it is put into the editor.
        Assert.Contains("<p>Policy text</p>", page.Value("RadEditor1"))
        Assert.DoesNotContain("<script>", page.Value("RadEditor1"))
    End Sub

    <Fact>
    Public Sub AUserWithoutTheRoleIsSentToTheErrorPage()
        ' The credentials belong to an account without the admin role, so opening the page gives a
        ' redirect instead of a page.
        Dim page As New PageSession("user", "user123")
        page.Open()

        Assert.Equal(302, CInt(page.Response.StatusCode))
        Assert.Equal("/error/nonsecurityadmin.aspx", page.Response.Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub FormsBasedSignInRelabelsTheAuthenticationOptions()
        TestDatabase.Execute("UPDATE systemsettings SET ""FormsBasedAuthentication"" = 'True'")

        Dim page = PageSession.Admin()

        ' With forms sign-in, option 0 is relabelled, option 13 disappears from the main list,
        ' option 19 stays in the mobile list, and the Active Directory tab is not rendered.
        Assert.Equal("Only Forms Based Authentication", page.Document.QuerySelector("#AuthenticationOption option[value='0']").TextContent)
        Assert.Equal("Forms and Duo Authentication", page.Document.QuerySelector("#DeniedIPAuthOption option[value='14']").TextContent)
        Assert.Null(page.Document.QuerySelector("#AuthenticationOption option[value='13']"))
        Assert.NotNull(page.Document.QuerySelector("#MobileAuthenticationOption option[value='19']"))
        Assert.DoesNotContain(page.Document.QuerySelectorAll("#RadTabStrip1 a"), Function(tab) tab.TextContent = "Active Directory Options")
        ' The relabelled items keep their texts through a postback.
        page.Post("GenerateNewSelfDestructKeyButton")
        Assert.Equal("Only Forms Based Authentication", page.Document.QuerySelector("#AuthenticationOption option[value='0']").TextContent)
    End Sub

    <Fact>
    Public Sub FormsBasedSignInOpensWithAnonymousAccess()
        TestDatabase.Execute("UPDATE systemsettings SET ""FormsBasedAuthentication"" = 'True', ""ADAnonymousEnabled"" = 'True'")

        Dim page = PageSession.Admin()

        Assert.Equal(200, CInt(page.Response.StatusCode))
        ' With both forms sign-in and anonymous access on, option 0 stays enabled, unlike in the
        ' anonymous-only test below.
        Assert.Null(page.Document.QuerySelector("#AuthenticationOption option[value='0']").GetAttribute("disabled"))
    End Sub

    <Fact>
    Public Sub AnonymousAccessLeavesOnlyTheManualOptions()
        ' Anonymous access with option 0 stored disables option 0 and moves the selection to
        ' option 1. It also removes option 19 from the mobile list.
        TestDatabase.Execute("UPDATE systemsettings SET ""ADAnonymousEnabled"" = 'True', ""SystemWideAuthenticationOption"" = '0'")

        Dim page = PageSession.Admin()

        Dim passthrough = page.Document.QuerySelector("#AuthenticationOption option[value='0']")
        Assert.NotNull(passthrough.GetAttribute("disabled"))
        Assert.StartsWith("Anonymous Authentication for the site in IIS needs to be disabled", passthrough.GetAttribute("title"))
        Assert.Null(page.Document.QuerySelector("#AuthenticationOption option[value='13']").GetAttribute("disabled"))
        Assert.Equal("1", page.Value("AuthenticationOption"))
        Assert.Null(page.Document.QuerySelector("#MobileAuthenticationOption option[value='19']"))
    End Sub

    <Fact>
    Public Sub AHiddenOptionThatNoItemHasIsLeftUnticked()
        ' 99 matches no item, so the page must still load and leave every box unticked.
        TestDatabase.Execute("UPDATE systemsettings SET ""HideAuthenticationOptions"" = '99'")

        Dim page = PageSession.Admin()

        Assert.Equal(200, CInt(page.Response.StatusCode))
        Assert.Empty(page.Document.QuerySelectorAll("#HideAuthenticationOptions input[checked]"))
    End Sub

    <Fact>
    Public Sub TheSelectedTabParameterOpensTheSelfDestructTab()
        Dim page As New PageSession("admin", "admin123")
        ' The query string names the tab to select when the page opens.
        page.Open("?SelectedTab=SelfDestruct")

        Assert.Equal("Self Destruct Messages", page.Document.QuerySelector("#RadTabStrip1 a.rtsSelected").TextContent)
        ' Spaces are removed so that "display: block" and "display:block" both match the style the
        ' page view writes.
        Assert.Contains("display:block", page.Document.GetElementById("SelfDestructPageView").GetAttribute("style").Replace(" ", ""))
        Assert.Contains("display:none", page.Document.GetElementById("ActiveDirectoryOptionsPage").GetAttribute("style").Replace(" ", ""))
    End Sub

    <Fact>
    Public Sub APassiveNodeCannotSave()
        TestDatabase.Execute("UPDATE systemsettings SET ""PassiveNode"" = 'True'")

        Dim page = PageSession.Admin()

        For Each button In {"SaveButton", "SaveCloseButton"}
            Dim link = page.Document.GetElementById(button)
            ' A disabled save link has the disabled class and no href, so it cannot be followed.
            Assert.Contains("stLink2_Disabled", link.GetAttribute("class"))
            Assert.Null(link.GetAttribute("href"))
        Next
        ' The upload input and the restore button are disabled too, since they also change stored
        ' images.
        Assert.NotNull(page.Document.GetElementById("AsyncUpload1").GetAttribute("disabled"))
        Assert.NotNull(page.Document.GetElementById("RestoreLogoButton").GetAttribute("disabled"))
    End Sub

End Class
