' Stand-in for the self-destruct message site: it takes the settings that the System Settings page posts to
' {site}/api/systemsetting/ on every save, stores the last body it received in a file and answers 200.
Imports System.IO
Imports System.Net

Module Program

    ''' <summary>Arguments: the site's base address (ending in /) and the file that keeps the last settings received.</summary>
    Sub Main(args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add(args(0) & "api/systemsetting/")
        listener.Start()
        Console.WriteLine("Self-destruct site stand-in listening on " & args(0))
        Do
            Dim context = listener.GetContext()
            If context.Request.HttpMethod = "POST" Then
                Using reader As New StreamReader(context.Request.InputStream)
                    File.WriteAllText(args(1), reader.ReadToEnd())
                End Using
                context.Response.StatusCode = 200
            Else
                context.Response.StatusCode = 405
            End If
            context.Response.Close()
        Loop
    End Sub

End Module
