Namespace Passwordstate

    Public Class User

        Public Shared Sub DisableLODForAllUsers()
            Database.Execute("UPDATE users SET ""LOD"" = false")
        End Sub

    End Class

    Public Class BrowserExtension

        ''' <summary>Adds a URL to the list of sites that the browser extension ignores.</summary>
        Public Shared Sub AddIgnoredURL(ByVal url As String, ByVal userID As String, ByVal passwordListID As String, ByVal systemWide As String)
            Database.Execute("INSERT INTO ignoredurls (""URL"", ""UserID"", ""PasswordListID"", ""SystemWide"") VALUES (@p0, @p1, @p2, @p3)", url, userID, passwordListID, systemWide)
        End Sub

    End Class

End Namespace
