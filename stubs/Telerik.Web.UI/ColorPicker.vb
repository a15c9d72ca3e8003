' Stand-in for Telerik's RadColorPicker: a colour box that posts its colour back; the preset is only named.
Imports System.Collections.Specialized
Imports System.Drawing

Namespace Telerik.Web.UI

    Public Enum ColorPreset
        [Default]
        Apex
        Aspect
        Civic
        Concourse
        Equity
        Flow
        Foundry
        Median
        Metro
        [Module]
        Office
        Opulent
        Oriel
        Origin
        Paper
        Solstice
        Technic
        Trek
        Urban
        Verve
    End Enum

    Public Class RadColorPicker
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        ''' <summary>
        ''' This stub never reads it. In Telerik's RadColorPicker it offers a custom colour choice
        ''' beside the palette.
        ''' </summary>
        Public Property EnableCustomColor As Boolean

        Public Property SelectedColor As Color
            Get
                Dim argb = ViewState("SelectedColor")
                Return If(argb Is Nothing, Color.Empty, Color.FromArgb(CInt(argb)))
            End Get
            Set(value As Color)
                ViewState("SelectedColor") = If(value.IsEmpty, Nothing, CObj(value.ToArgb()))
            End Set
        End Property

        Public Property Preset As ColorPreset
            Get
                Return CType(If(ViewState("Preset"), 0), ColorPreset)
            End Get
            Set(value As ColorPreset)
                ViewState("Preset") = CInt(value)
            End Set
        End Property

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted = postCollection(UniqueID)
            If Not String.IsNullOrEmpty(posted) Then SelectedColor = ColorTranslator.FromHtml(posted)
            ' No change is reported here. Telerik's RadColorPicker raises ColorChanged when the
            ' colour changes.
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadColorPicker rcp" & Preset.ToString())
            writer.AddAttribute("data-preset", Preset.ToString())
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "color")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If Not SelectedColor.IsEmpty Then writer.AddAttribute(HtmlTextWriterAttribute.Value, "#" & (SelectedColor.ToArgb() And &HFFFFFF).ToString("x6"))
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub
    End Class

End Namespace
