Namespace Passwordstate.Security

    Public Class SecurityAdmin

        ''' <summary>Whether the signed-in user holds the named security administrator role.</summary>
        Public Shared Function QueryIfSecurityAdminRole(ByVal roleName As String) As Boolean
            Return CInt(Database.Scalar("SELECT count(*) FROM securityadminroles WHERE ""UserID"" = @p0 AND ""RoleName"" = @p1",
                                        CInt(HttpContext.Current.Session("UserID")), roleName)) > 0
        End Function

    End Class

End Namespace
