Imports System.IO

''' <summary>The three logos and the login background are uploaded, stored on Save, and restored.</summary>
Public Class ImageTests

    ''' <summary>
    ''' The database is reset for each test. The theory runs once for each of the four images. The
    ''' upload posts the file through the ajax manager, which writes it under the site folder and
    ''' shows it. Save stores its name in a setting and its bytes in customimages. The restore
    ''' button with an empty name brings back the built-in image. A second Save clears the stored
    ''' setting and image data. The fact checks that a name climbing out of the image folder is
    ''' refused.
    ''' </summary>
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    ''' <summary>
    ''' Five folders up from the test binaries is the site's own folder, where the uploads land.
    ''' </summary>
    Private Shared ReadOnly SiteFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "site")

    <Theory>
    <InlineData("AsyncUpload1", "HiddenTitleLogoFileName", "TitleLogoChanged", "TitleLogo", "CustomLogoFileName", "/images/logos/", "PasswordstateLogo", "RestoreLogoButton")>
    <InlineData("AsyncUpload2", "HiddenDialogLogoFileName", "DialogLogoChanged", "DialogLogo", "DialogLogoFileName", "/images/logos/", "DialogLogo", "RestoreDialogLogoButton")>
    <InlineData("AsyncUpload3", "HiddenMobileLogoFileName", "MobileLogoChanged", "MobileLogo", "MobileLogoFileName", "/mobile/images/", "MobileLogo", "RestoreMobileLogoButton")>
    <InlineData("AsyncUpload4", "HiddenBackgroundFileName", "BackgroundImageChanged", "Background", "BackgroundFileName", "/images/logos/", "LoginScreenBackground", "ClearBackgroundButton")>
    Public Sub AnImageIsUploadedStoredAndRestored(upload As String, nameBox As String, changedBox As String, imageType As String, setting As String,
                                                  folder As String, image As String, restoreButton As String)
        ' For example, imageType "TitleLogo" gives "test-titlelogo.png".
        Dim fileName = "test-" & imageType.ToLowerInvariant() & ".png"
        Dim bytes = File.ReadAllBytes(Path.Combine(SiteFolder, "images", "comment.png"))
        Dim page = PageSession.Admin()
        ' The built-in src is kept, with a missing attribute read as empty, so it can be compared
        ' after restoring.
        Dim builtIn = If(page.Document.GetElementById(image).GetAttribute("src"), "")

        ' The upload's client event names the file and posts it back through the ajax manager.
        page.Post("RadAjaxManager1", New Dictionary(Of String, String) From {{nameBox, fileName}, {changedBox, "True"}}, imageType, upload, fileName, bytes)
        ' The folder is trimmed of slashes before joining. For example, "/mobile/images/" becomes
        ' the path mobile/images.
        Assert.Equal(bytes, File.ReadAllBytes(Path.Combine(SiteFolder, folder.Trim("/"c), fileName)))
        Assert.Equal(folder & fileName, page.Document.GetElementById(image).GetAttribute("src"))

        page.Post("SaveButton")
        Assert.Equal(fileName, TestDatabase.Setting(setting))
        ' @p0 is bound to imageType, so only this image's row is read.
        Assert.Equal(bytes, CType(TestDatabase.Scalar("SELECT ""ImageData"" FROM customimages WHERE ""ImageType"" = @p0", imageType), Byte()))
        ' A fresh session proves that the stored name is used when the page opens.
        Assert.Equal(folder & fileName, PageSession.Admin().Document.GetElementById(image).GetAttribute("src"))

        ' Restoring empties the name; Save clears the stored image.
        Dim restored = PageSession.Admin()
        restored.Post(restoreButton, New Dictionary(Of String, String) From {{nameBox, ""}, {changedBox, "True"}})
        ' Restoring shows the built-in image at once, before Save.
        Assert.Equal(builtIn, If(restored.Document.GetElementById(image).GetAttribute("src"), ""))
        restored.Post("SaveButton")
        Assert.Equal("", TestDatabase.Setting(setting))
        ' DBNull is expected here, while the test below expects Nothing for the same kind of
        ' query.
        Assert.IsType(Of DBNull)(TestDatabase.Scalar("SELECT ""ImageData"" FROM customimages WHERE ""ImageType"" = @p0", imageType))
    End Sub

    <Fact>
    Public Sub ANameOutsideTheImageFolderIsNotStored()
        Dim page = PageSession.Admin()
        ' A name with parent-folder steps is posted straight to Save. The page reports that saving
        ' failed, and nothing is written to customimages or the setting.
        page.Post("SaveButton", New Dictionary(Of String, String) From {{"HiddenTitleLogoFileName", "../../web.config"}, {"TitleLogoChanged", "True"}})

        Assert.Contains("SystemSettingsSaved('False');", page.Html)
        Assert.Null(TestDatabase.Scalar("SELECT ""ImageType"" FROM customimages"))
        Assert.Equal("", TestDatabase.Setting("CustomLogoFileName"))
    End Sub

End Class
