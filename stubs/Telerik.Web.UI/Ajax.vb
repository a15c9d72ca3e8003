' Stand-in for Telerik's ajax controls: full postbacks instead of partial updates. The ajax settings are only kept.
Namespace Telerik.Web.UI

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    ''' <summary>Alerts are written as start-up scripts; the client object's ajaxRequest posts the page back.</summary>
    Public Class RadAjaxManager
        Inherits RadDataBoundControl
        Implements IPostBackEventHandler

        Private _alerts As Integer

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        Public Sub Alert(text As String)
            _alerts += 1
            ' The callers write \n for a line break in the message, as in a script string, so backslashes pass as they are.
            Dim message = "'" & If(text, "").Replace("'", "\'").Replace(vbCr, "").Replace(vbLf, "\n") & "'"
            ScriptManager.RegisterStartupScript(Page, GetType(RadAjaxManager), "alert" & _alerts, "window.alert(" & message & ");", True)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            RegisterClientHelpers()
            Page.ClientScript.RegisterStartupScript(GetType(RadAjaxManager), ClientID, "telerikRegister(" & JsString(ClientID) & ", { ajaxRequest: function (argument) { " &
                                                    Page.ClientScript.GetPostBackEventReference(Me, "").Replace("''", "argument") & "; } });", True)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub

        ''' <summary>
        ''' The argument is dropped and nothing is raised. Telerik's RadAjaxManager differs: it
        ''' raises its server AjaxRequest event with the argument that ajaxRequest was given on the
        ''' client.
        ''' </summary>
        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
        End Sub
    End Class

    Public Class RadAjaxManagerProxy
        Inherits Control

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptBlock
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ''' <summary>A button that calls its client handler; with AutoPostBack it posts back and raises Click.</summary>
    Public Class RadButton
        Inherits RadDataBoundControl
        Implements IPostBackEventHandler

        Public Event Click As EventHandler

        Public Property Text As String = ""
        Public Property OnClientClicked As String
        Public Property AutoPostBack As Boolean = True
        Public Property CausesValidation As Boolean = True

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            RegisterClientHelpers()
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim onclick = "telerikCall(" & JsString(OnClientClicked) & ", this, {});"
            ' CausesValidation is never read, so the post skips page validation. Telerik's
            ' RadButton validates the page first when CausesValidation is true.
            If AutoPostBack Then onclick &= Page.ClientScript.GetPostBackEventReference(Me, "") & ";"
            AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
            writer.AddAttribute(HtmlTextWriterAttribute.Onclick, onclick & "return false;")
            writer.RenderBeginTag(HtmlTextWriterTag.Button)
            writer.WriteEncodedText(Text)
            writer.RenderEndTag()
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
