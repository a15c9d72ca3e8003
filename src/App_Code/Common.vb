Namespace Passwordstate

    Public Class Common

        ''' <summary>A session without a signed-in user has expired: the user is sent to the session-expired page.</summary>
        Public Shared Sub QuerySessionStatus(ByVal pagePath As String)
            If HttpContext.Current.Session("UserID") Is Nothing Then
                HttpContext.Current.Session("FunctionCall") = "Page = " & pagePath
                HttpContext.Current.Response.Redirect("/error/sessionexpired.aspx", True)
            End If
        End Sub

        ''' <summary>The style block that gives the page the site's base and background colours.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Return "<style type=""text/css"">" & vbCrLf &
                   "    body { background-color: " & HttpContext.Current.Session("BackgroundColor") & "; }" & vbCrLf &
                   "    .BaseColor, .RadTabStrip .rtsSelected { background-color: " & HttpContext.Current.Session("BaseColor") & "; }" & vbCrLf &
                   "</style>"
        End Function

        ' Each list of IP ranges is kept as one comma-separated string.
        Public Shared Function QueryAllowedIPRanges() As String
            Return Database.Scalar("SELECT ""AllowedIPRanges"" FROM systemsettings")
        End Function

        Public Shared Function QueryAPIAllowedIPRanges() As String
            Return Database.Scalar("SELECT ""APIAllowedIPRanges"" FROM systemsettings")
        End Function

        Public Shared Function QueryEmergencyAccessAllowedIPRanges() As String
            Return Database.Scalar("SELECT ""EmergencyAllowedIPRanges"" FROM systemsettings")
        End Function

        Public Shared Function QueryXForwardedAddresses() As String
            Return Database.Scalar("SELECT ""XForwardedAddresses"" FROM systemsettings")
        End Function

    End Class

End Namespace
