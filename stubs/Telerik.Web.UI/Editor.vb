' Stand-in for Telerik's RadEditor: the content goes round through a textarea; the filter, toolbar and style sheet
' settings are only kept.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Content keeps whatever was posted in the textarea. ContentFilters, StripFormattingOnPaste
    ''' and EditModes are stored but never applied, unlike the real RadEditor, whose content filters
    ''' rewrite the content.
    ''' </summary>
    <Flags>
    Public Enum EditModes
        Design = 1
        Html = 2
        Preview = 4
        All = 7
    End Enum

    <Flags>
    Public Enum EditorFilters
        None = 0
    End Enum

    <Flags>
    Public Enum EditorStripFormattingOptions
        None = 0
    End Enum

    Public Enum EditorToolbarMode
        [Default]
        PageTop
    End Enum

    Public Enum EditorNewLineModes
        Br
        P
        Div
    End Enum

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits List(Of EditorCssFile)
    End Class

    Public Class RadEditor
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Public ReadOnly Property CssFiles As New EditorCssFileCollection
        Public Property NewLineMode As EditorNewLineModes
        Public Property ToolsFile As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        Public Property EditModes As EditModes
        Public Property ContentFilters As EditorFilters

        Public Property Content As String
            Get
                Return If(CStr(ViewState("Content")), "")
            End Get
            Set(value As String)
                ViewState("Content") = value
            End Set
        End Property

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(UniqueID)
            If posted IsNot Nothing Then Content = posted
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Rows, "15")
            writer.RenderBeginTag(HtmlTextWriterTag.Textarea)
            writer.WriteEncodedText(Content)
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
