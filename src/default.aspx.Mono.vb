Partial Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Mono's System.Web has no Control.ValidateRequestMode, which the generated FrameworkInitialize sets to Disabled.
    ''' The value is kept here; request validation is off for the whole site in web.config (validateRequest="false").
    ''' </summary>
    Public Shadows Property ValidateRequestMode As System.Web.UI.ValidateRequestMode

    ''' <summary>
    ''' Mono's writer indents with tabs after a line break, and a multi-line text box writes a line break before its
    ''' text, so the tabs would become part of every text area's value. The page is written without indentation.
    ''' </summary>
    Protected Overrides Function CreateHtmlTextWriter(tw As IO.TextWriter) As System.Web.UI.HtmlTextWriter
        Return New System.Web.UI.HtmlTextWriter(tw, String.Empty)
    End Function

End Class
