''' <summary>Jobs 2 and 3: Save and Save &amp; Close store the changed values, which the page shows again.</summary>
Public Class SaveTests

    Public Sub New()
        TestDatabase.Reset()
    End Sub

    <Fact>
    Public Sub SavedValuesAreStoredAndShownAgain()
        Dim page = PageSession.Admin()

        page.Post("SaveButton", New Dictionary(Of String, String) From {
            {"InactivityTimeout", "33"}, {"CodePage", "koi8-r"}, {"ForceSSL", "True"}, {"RADIUSServerIP", "192.0.2.20"},
            {"APIAllowedIPRanges", "10.1.1.1" & vbCrLf & "10.1.1.2"}, {"SelfDestructDefaultPassphrase", "secret phrase"}})

        Assert.Contains("SystemSettingsSaved('False');", page.Html)
        Assert.Equal("33", TestDatabase.Setting("InactivityTimeout"))
        Assert.Equal("10.1.1.1" & vbCr & "," & "10.1.1.2", TestDatabase.Setting("APIAllowedIPRanges"))
        Dim reopened = PageSession.Admin()
        Assert.Equal("33", reopened.Value("InactivityTimeout"))
        Assert.Equal("koi8-r", reopened.Value("CodePage"))
        Assert.Equal("True", reopened.Value("ForceSSL"))
        Assert.Equal("192.0.2.20", reopened.Value("RADIUSServerIP"))
        Assert.Equal("secret phrase", reopened.Value("SelfDestructDefaultPassphrase"))
    End Sub

End Class
