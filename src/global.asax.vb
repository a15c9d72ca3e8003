Namespace ASP

    ''' <summary>
    ''' The application class. A new session holds the settings row and the signed-in user, whom the web server
    ''' names in REMOTE_USER.
    ''' </summary>
    Public Class global_asax
        Inherits System.Web.HttpApplication

        Protected Sub Session_Start(sender As Object, e As EventArgs)
            Dim users = Passwordstate.Database.Query("SELECT ""UserID"", ""UserName"", ""EmailAddress"" FROM users WHERE ""UserName"" = @p0", Request.ServerVariables("REMOTE_USER"))
            For Each user As DataRow In users.Rows
                Session("UserID") = user("UserID")
                Session("UserName") = user("UserName")
                Session("EmailAddress") = user("EmailAddress")
            Next
            Passwordstate.SystemSetting.LoadSession()
        End Sub

    End Class

End Namespace
