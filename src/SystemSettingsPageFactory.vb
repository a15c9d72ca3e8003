''' <summary>
''' Registered in web.config for /admin/systemsettings/default.aspx: hands ASP.NET the page that the precompiled
''' factory builds.
''' </summary>
Public Class SystemSettingsPageFactory
    Implements IHttpHandlerFactory

    Public Function GetHandler(context As HttpContext, requestType As String, url As String, pathTranslated As String) As IHttpHandler Implements IHttpHandlerFactory.GetHandler
        Return DirectCast(__ASP.FastObjectFactory_app_web_default_aspx_f64bbc39.Create_ASP_admin_systemsettings_default_aspx(), IHttpHandler)
    End Function

    Public Sub ReleaseHandler(handler As IHttpHandler) Implements IHttpHandlerFactory.ReleaseHandler
    End Sub

End Class
