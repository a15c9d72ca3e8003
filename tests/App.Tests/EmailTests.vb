Imports System.IO

''' <summary>The test email goes through the mail settings on the page to the SMTP stand-in.</summary>
Public Class EmailTests

    Public Sub New()
        TestDatabase.Reset()
    End Sub

    ''' <summary>
    ''' The path climbs five folders from the test binaries to the run folder that holds the log.
    ''' </summary>
    Private Shared ReadOnly SmtpLog As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "run", "smtp.log")

    Private Shared Function LogText() As String
        ' FileShare.ReadWrite lets the log be read while the mail server still holds it open for
        ' writing.
        Using reader As New StreamReader(New FileStream(SmtpLog, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub TheTestEmailReachesTheMailServer()
        ' Recording the length first means that Substring(before) gives only the text this test
        ' added.
        Dim before = LogText().Length
        Dim page = PageSession.Admin()

        page.Post("TestButton", New Dictionary(Of String, String) From {{"MB_SMTPAddress", "vault@example.test"}})

        Assert.Contains("TestEmailSettings('Finished');", page.Html)
        Dim message = LogText().Substring(before)
        Assert.Contains("From: vault@example.test", message)
        Assert.Contains("To: admin@localhost", message)
        Assert.Contains("Subject: Test Email from", message)
    End Sub

    <Fact>
    Public Sub AWrongPortOrAMissingAddressGivesTheAlert()
        Dim page = PageSession.Admin()
        ' Port 9 is posted so the send fails. The alert must name the admin's address.
        page.Post("TestButton", New Dictionary(Of String, String) From {{"PortNumber", "9"}})
        Assert.Contains(page.Alerts(), Function(alert) alert.StartsWith("There is an issue sending emails from") AndAlso alert.Contains("to your email address of 'admin@localhost'"))
        Assert.DoesNotContain("TestEmailSettings('Finished');", page.Html)

        ' The admin's address is emptied, then a new session reopens the page, so the test email
        ' has no address to go to.
        TestDatabase.Execute("UPDATE users SET ""EmailAddress"" = '' WHERE ""UserName"" = 'admin'")
        Dim withoutAddress = PageSession.Admin()
        withoutAddress.Post("TestButton")
        Assert.Contains(withoutAddress.Alerts(), Function(alert) alert.Contains("does not have an email address associated with it"))
    End Sub

End Class
