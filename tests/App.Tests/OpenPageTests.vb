''' <summary>Job 1: opening the page as a security administrator fills every tab from the database.</summary>
Public Class OpenPageTests

    Public Sub New()
        TestDatabase.Reset()
    End Sub

    <Fact>
    Public Sub EveryTabIsFilledFromTheDatabase()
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
        Assert.Equal({"0", "1", "2"}, page.Document.QuerySelectorAll("#DefaultPasswordGenerator option").Select(Function(o) o.GetAttribute("value")).ToArray())
        ' The stored policy is sanitised before it is put into the editor.
        Assert.Contains("<p>Policy text</p>", page.Value("RadEditor1"))
        Assert.DoesNotContain("<script>", page.Value("RadEditor1"))
    End Sub

    <Fact>
    Public Sub AUserWithoutTheRoleIsSentToTheErrorPage()
        Dim page As New PageSession("user", "user123")
        page.Open()

        Assert.Equal(302, CInt(page.Response.StatusCode))
        Assert.Equal("/error/nonsecurityadmin.aspx", page.Response.Headers.Location.OriginalString)
    End Sub

End Class
