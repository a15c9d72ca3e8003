' Stand-in for Telerik's RadImageGallery: the files of ImagesFolderPath, in name order, as thumbnails; a click
' calls the OnNavigating client handler with the image's index.
Imports System.IO

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Only a strip of clickable thumbnails is drawn. Unlike the real gallery, DisplayAreaMode,
    ''' RenderMode and ImageAreaSettings are stored but ignored, so there is no large image area and
    ''' there are no next and previous buttons.
    ''' </summary>
    Public Enum ImageGalleryDisplayAreaMode
        [Default]
        Image
        Thumbnails
        LightBox
    End Enum

    Public Class ImageGalleryItem
        Public Property ImageUrl As String
    End Class

    Public Class ImageGalleryImageAreaSettings
        Public Property Height As Unit
        Public Property ShowNextPrevImageButtons As Boolean = True
    End Class

    Public Class ImageGalleryClientEvents
        Public Property OnNavigating As String
    End Class

    Public Class ImageGalleryClientSettings
        Public ReadOnly Property ClientEvents As New ImageGalleryClientEvents
    End Class

    Public Class RadImageGallery
        Inherits RadDataBoundControl

        Private _items As List(Of ImageGalleryItem)

        Public Property RenderMode As RenderMode
        Public Property DisplayAreaMode As ImageGalleryDisplayAreaMode
        Public Property ImagesFolderPath As String
        Public ReadOnly Property ImageAreaSettings As New ImageGalleryImageAreaSettings
        Public ReadOnly Property ClientSettings As New ImageGalleryClientSettings

        Public ReadOnly Property Items As List(Of ImageGalleryItem)
            Get
                If _items Is Nothing Then
                    Dim folder = Page.Server.MapPath(ImagesFolderPath)
                    Dim files = If(Directory.Exists(folder), Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f, StringComparer.Ordinal), Enumerable.Empty(Of String)())
                    _items = files.Select(Function(f) New ImageGalleryItem With {.ImageUrl = ImagesFolderPath.TrimEnd("/"c) & "/" & f}).ToList()
                End If
                Return _items
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            RegisterClientHelpers()
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For i = 0 To Items.Count - 1
                Dim url = ResolveUrl(Items(i).ImageUrl)
                writer.Write("<img class=""rigThumbnail"" style=""width: 80px; margin: 2px; cursor: pointer;"" src=""" & HttpUtility.HtmlAttributeEncode(url) & """ onclick=""telerikCall(" &
                             HttpUtility.HtmlAttributeEncode(JsString(ClientSettings.ClientEvents.OnNavigating)) & ", this, { get_newIndex: function () { return " & i & "; }, get_itemIndex: function () { return " & i &
                             "; }, get_fullImage: function () { return " & HttpUtility.HtmlAttributeEncode(JsString(url)) & "; } });"" />")
            Next
        End Sub
    End Class

End Namespace
