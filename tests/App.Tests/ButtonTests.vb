Imports System.Text.RegularExpressions

''' <summary>The buttons that work on the page without saving it.</summary>
Public Class ButtonTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor resets the database before
    ''' every test. Each test opens the page as the admin, posts one button and checks the page it
    ''' gets back. Only the key test then posts SaveButton, so it is the only one that checks stored
    ''' values. The other tests check only what the page shows after the postback.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    <Fact>
    Public Sub TheFourApiKeysAreNewHexKeysStoredOnSave()
        Dim page = PageSession.Admin()
        Dim keys As New List(Of String)
        ' Each entry joins a button name to the box it fills, split on '|'. For example,
        ' "GenerateNewKeyButton|APIKey" posts GenerateNewKeyButton and then reads the APIKey box.
        For Each button In {"GenerateNewKeyButton|APIKey", "GenerateNewHostsKeyButton|HostsAPIKey", "GenerateNewPGKeyButton|PasswordGeneratorAPIKey", "GenerateNewReportingAPIKeyButton|ReportingAPIKey"}
            Dim parts = button.Split("|"c)
            page.Post(parts(0))
            Assert.Matches("^[0-9a-f]{32}$", page.Value(parts(1)))
            Assert.Contains("Please remember to click the Save button to save this change.", page.Alerts())
            keys.Add(page.Value(parts(1)))
        Next
        ' Four distinct values mean that each button made its own key rather than reusing another
        ' button's key.
        Assert.Equal(4, keys.Distinct().Count())
        Assert.NotEqual("0123456789abcdef0123456789abcdef", keys(0))

        ' The keys reach the apikeys table only on Save. The first and last keys are checked
        ' there.
        page.Post("SaveButton")
        Assert.Equal(keys(0), TestDatabase.Scalar("SELECT ""APIKey"" FROM apikeys"))
        Assert.Equal(keys(3), TestDatabase.Scalar("SELECT ""ReportingAPIKey"" FROM apikeys"))
    End Sub

    <Fact>
    Public Sub ANewSelfDestructKeyIs64HexCharacters()
        Dim page = PageSession.Admin()
        page.Post("GenerateNewSelfDestructKeyButton")
        Dim first = page.Value("SelfDestructEncryptionKey")
        ' The second post runs on the same session, so the page has to replace the key it showed
        ' after the first post.
        page.Post("GenerateNewSelfDestructKeyButton")

        Assert.Matches("^[0-9a-f]{64}$", first)
        Assert.NotEqual(first, page.Value("SelfDestructEncryptionKey"))
    End Sub

    <Fact>
    Public Sub TheThreeSecretsCanBeShownAndMaskedAgain()
        Dim page = PageSession.Admin()
        ' Each entry is button|box|expected text. The expected text must be in the box both while
        ' it is shown and after it is masked again.
        For Each secret In {"VisibilityButton|ProxyPassword|proxy-secret", "ToggleDuoSecretKeyButton|DuoSecretKey|duo-secret", "ToggleYubikeySecretButton|YubicoSecretKey|yubico-secret"}
            Dim parts = secret.Split("|"c)
            Assert.Equal("password", page.Document.GetElementById(parts(1)).GetAttribute("type"))

            ' The first click turns the box into plain text and swaps the button's image. The
            ' second click masks the box again without losing its value.
            page.ClickImage(parts(0))
            Assert.Equal("text", page.Document.GetElementById(parts(1)).GetAttribute("type"))
            Assert.Equal(parts(2), page.Value(parts(1)))
            Assert.EndsWith("images/zoomout.png", page.Document.GetElementById(parts(0)).GetAttribute("src"))

            page.ClickImage(parts(0))
            Assert.Equal("password", page.Document.GetElementById(parts(1)).GetAttribute("type"))
            Assert.Equal(parts(2), page.Value(parts(1)))
        Next
    End Sub

    <Fact>
    Public Sub TheSyslogDateFormatIsPreviewed()
        Dim page = PageSession.Admin()
        ' An empty button name plus the .x and .y coordinates posts the way an ASP.NET image
        ' button does. The quoted 'year' is a literal in the .NET format, so the format becomes,
        ' for example, the current year followed by " year <b>". TextContent shows that <b> comes
        ' back as text, not as an element.
        page.Post("", New Dictionary(Of String, String) From {{"SyslogDateFormat", "yyyy 'year' <b>"}, {"SyslogFormatButton.x", "1"}, {"SyslogFormatButton.y", "1"}})

        Assert.Equal(Date.Now.Year & " year <b>", page.Document.GetElementById("SysLogDateExample").TextContent)
    End Sub

    <Fact>
    Public Sub TheSelfDestructPermissionsLinkGoesToTheFeaturePermissions()
        Dim page = PageSession.Admin()
        page.Post("SendSelfDestructMessagesButton")

        ' The link answers with a redirect. Location is unescaped so that the spaces in the
        ' feature name compare as plain text.
        Assert.Equal(302, CInt(page.Response.StatusCode))
        Assert.Equal("/admin/featureaccess/featurepermissions.aspx?feature=Send Self Destruct Message Permissions", Uri.UnescapeDataString(page.Response.Headers.Location.OriginalString))
    End Sub

End Class
