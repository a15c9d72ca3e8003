''' <summary>
''' The postbacks that change other fields, and what they rest on in the Telerik stand-in: a combo box takes the posted choice and raises
''' SelectedIndexChanged, items added in code and the chosen tab survive the postback.
''' </summary>
Public Class PostBackTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts from a freshly
    ''' seeded database. The assembly-wide switch that turns off parallel runs keeps these resets
    ''' from overlapping.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    <Fact>
    Public Sub AnAdSyncIntervalLocksTheScheduleAndZeroFreesIt()
        ' Each Post sends the fields of the page the previous request returned, so the second
        ' postback starts from the state the first one left.
        Dim page = PageSession.Admin()
        ' GetAttribute gives Nothing when the attribute is absent, so Null here means the hour box
        ' starts enabled.
        Assert.Null(page.Document.GetElementById("AD_HourRadComboBox").GetAttribute("disabled"))

        ' The event target is the interval box itself, and the change replaces its posted value
        ' with 15.
        page.Post("ADSyncInterval", New Dictionary(Of String, String) From {{"ADSyncInterval", "15"}})
        Assert.Equal("15", page.Value("ADSyncInterval"))
        Assert.Equal("00", page.Value("AD_HourRadComboBox"))
        Assert.Equal("00", page.Value("AD_MinuteRadComboBox"))
        Assert.NotNull(page.Document.GetElementById("AD_HourRadComboBox").GetAttribute("disabled"))

        ' The hour box still reads "00" because the previous postback reset it and zero only
        ' re-enables the boxes.
        page.Post("ADSyncInterval", New Dictionary(Of String, String) From {{"ADSyncInterval", "0"}})
        Assert.Null(page.Document.GetElementById("AD_MinuteRadComboBox").GetAttribute("disabled"))
        Assert.Equal("00", page.Value("AD_HourRadComboBox"))
    End Sub

    <Fact>
    Public Sub APaletteChoiceSetsThePickersPreset()
        Dim page = PageSession.Admin()
        page.Post("BaseColorPalette", New Dictionary(Of String, String) From {{"BaseColorPalette", "Civic"}})
        ' This second postback carries the fields left by the first one, so the Civic preset
        ' asserted below must survive a later, unrelated palette change.
        page.Post("BackgroundColorPalette", New Dictionary(Of String, String) From {{"BackgroundColorPalette", "Verve"}})

        Assert.Equal("Civic", page.Document.GetElementById("BasePalettePreview").GetAttribute("data-preset"))
        Assert.Equal("Verve", page.Document.GetElementById("BackgroundPalettePreview").GetAttribute("data-preset"))
        ' The colours go round and are saved.
        page.Post("SaveButton", New Dictionary(Of String, String) From {{"BasePalettePreview", "#336699"}})
        ' The test never sets the background colour, so the expected value rests on what the page
        ' posts back by itself.
        Assert.Equal("#336699", TestDatabase.Setting("BaseColor"))
        Assert.Equal("#F5F5F5", TestDatabase.Setting("BackgroundColor"))
    End Sub

    <Fact>
    Public Sub HidingFolderPermissionsLocksPermissionPropagation()
        Dim page = PageSession.Admin()
        ' The event target is the list name plus a button index ($1, the second button), while the
        ' posted value goes under the bare list name, as a browser sends a radio list.
        page.Post("ShowManageFolderPermissions$1", New Dictionary(Of String, String) From {{"ShowManageFolderPermissions", "False"}})

        Assert.Equal("False", page.Value("AllowPermissionProp"))
        ' AllowPermissionProp_0 is the id of the first button in that radio list. A disabled
        ' attribute on it shows the list is locked.
        Assert.NotNull(page.Document.GetElementById("AllowPermissionProp_0").GetAttribute("disabled"))

        page.Post("ShowManageFolderPermissions$0", New Dictionary(Of String, String) From {{"ShowManageFolderPermissions", "True"}})
        Assert.Null(page.Document.GetElementById("AllowPermissionProp_0").GetAttribute("disabled"))
    End Sub

    <Fact>
    Public Sub PreventingThePersonalGeneratorRebuildsTheGeneratorLists()
        Dim page = PageSession.Admin()
        ' Options returns values in document order, so Equal also checks the order.
        Assert.Equal({"0", "1", "2"}, Options(page, "DefaultPasswordGenerator"))

        page.Post("PreventPersonalGenerator$0", New Dictionary(Of String, String) From {{"PreventPersonalGenerator", "True"}})
        Assert.Equal({"1", "2"}, Options(page, "DefaultPasswordGenerator"))
        Assert.Equal({"0", "1", "2"}, Options(page, "DefaultPasswordGeneratorToolbar"))

        ' The rebuilt lists are kept by the next postback, and the other way round puts the personal item back.
        page.Post("PreventPersonalGenerator$1", New Dictionary(Of String, String) From {{"PreventPersonalGenerator", "False"}})
        Assert.Equal({"0", "1", "2"}, Options(page, "DefaultPasswordGenerator"))
        Assert.Equal({"0", "1", "2"}, Options(page, "DefaultPasswordGeneratorToolbar"))
    End Sub

    <Fact>
    Public Sub TheChosenTabAndTheItemsAddedInCodeSurviveAPostback()
        Dim page = PageSession.Admin()
        ' The count is taken before the postback so it can show later that items added in code are
        ' neither lost nor doubled.
        Dim locales = Options(page, "LocaleComboBox").Length
        Assert.True(locales > 10)

        ' The save-key button is only the event target. The tab index and the locale ride along as
        ' ordinary posted fields.
        page.Post("GenerateNewSelfDestructKeyButton", New Dictionary(Of String, String) From {{"RadTabStrip1", "17"}, {"LocaleComboBox", "de-DE"}})

        Assert.Contains("rtsSelected", page.Document.QuerySelector("#RadTabStrip1 a[data-index='17']").GetAttribute("class"))
        ' Spaces are removed so that both "display:block" and "display: block" match.
        Assert.Contains("display:block", page.Document.GetElementById("SelfDestructPageView").GetAttribute("style").Replace(" ", ""))
        Assert.Equal(locales, Options(page, "LocaleComboBox").Length)
        Assert.Equal("de-DE", page.Value("LocaleComboBox"))
    End Sub

    ''' <summary>
    ''' Values come in document order. An option without a value attribute yields Nothing.
    ''' </summary>
    Private Shared Function Options(page As PageSession, id As String) As String()
        Return page.Document.QuerySelectorAll("#" & id & " option").Select(Function(o) o.GetAttribute("value")).ToArray()
    End Function

End Class
