Namespace __ASP
Friend Class FastObjectFactory_app_web_default_aspx_f64bbc39

    ''' <summary>
    ''' The private constructor keeps callers from creating the class, so only its shared method is
    ''' used.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Each call returns a new page instance, typed as Object.
    ''' </summary>
    Public Shared Function Create_ASP_admin_systemsettings_default_aspx() As Object
        Return New Global.ASP.admin_systemsettings_default_aspx()
    End Function
End Class
End Namespace
