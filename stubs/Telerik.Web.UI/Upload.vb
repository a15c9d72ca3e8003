' Stand-in for Telerik's RadAsyncUpload: a file input sent with the next postback; the posted file is saved into
' TargetFolder under its own name, and the client handlers are called with the chosen file name.
Imports System.Collections.Specialized
Imports System.IO

Namespace Telerik.Web.UI

    ''' <summary>
    ''' The file travels with the next full postback instead of uploading when it is chosen.
    ''' TemporaryFileExpiration, MaxFileInputsCount and the failed and removed client handlers are
    ''' kept but never used, unlike the real control.
    ''' </summary>
    Public Class AsyncUploadStrings
        Public Property [Select] As String = "Select"
    End Class

    Public Class RadAsyncUpload
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Public ReadOnly Property Localization As New AsyncUploadStrings
        Public Property TargetFolder As String
        Public Property TemporaryFileExpiration As TimeSpan
        Public Property MaxFileInputsCount As Integer
        Public Property AllowedFileExtensions As String() = New String() {}
        Public Property OnClientFileSelected As String
        Public Property OnClientFileUploaded As String
        Public Property OnClientFileUploadFailed As String
        Public Property OnClientFileUploadRemoved As String

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            RegisterClientHelpers()
            Page.Form.Enctype = "multipart/form-data"
            Page.RegisterRequiresPostBack(Me)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim file = Page.Request.Files(UniqueID)
            If file Is Nothing OrElse file.ContentLength = 0 OrElse String.IsNullOrEmpty(TargetFolder) Then Return False
            Dim name = Path.GetFileName(file.FileName)
            If AllowedFileExtensions.Length > 0 AndAlso Not AllowedFileExtensions.Contains(Path.GetExtension(name).ToLowerInvariant()) Then Return False
            Dim folder = Page.Server.MapPath(TargetFolder)
            Directory.CreateDirectory(folder)
            file.SaveAs(Path.Combine(folder, name))
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "file")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute("accept", String.Join(",", AllowedFileExtensions))
            writer.AddAttribute(HtmlTextWriterAttribute.Onchange, "telerikUploadChanged(this, " & JsString(OnClientFileSelected) & ", " & JsString(OnClientFileUploaded) & ");")
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
