Imports System.Net
Imports System.Text.RegularExpressions
Imports AngleSharp.Html.Dom
Imports AngleSharp.Html.Parser

''' <summary>
''' A signed-in browser on the running site (started by start.sh): it opens the System Settings page and posts its
''' form back as a browser would, with the form's own fields, the event target and the changes a test makes.
''' </summary>
Public Class PageSession

    Public Const SiteUrl As String = "http://127.0.0.1:8080"
    Public Const PageUrl As String = SiteUrl & "/admin/systemsettings/default.aspx"

    Private ReadOnly _client As HttpClient

    Public Property Response As HttpResponseMessage
    Public Property Html As String
    Public Property Document As IHtmlDocument

    Public Sub New(userName As String, password As String)
        _client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False})
        _client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Basic", Convert.ToBase64String(Text.Encoding.ASCII.GetBytes(userName & ":" & password)))
    End Sub

    Public Shared Function Admin() As PageSession
        Dim session As New PageSession("admin", "admin123")
        session.Open()
        Return session
    End Function

    Public Sub Open(Optional query As String = "")
        Read(_client.GetAsync(PageUrl & query).Result)
    End Sub

    Private Sub Read(response As HttpResponseMessage)
        Me.Response = response
        Html = response.Content.ReadAsStringAsync().Result
        Document = New HtmlParser().ParseDocument(Html)
    End Sub

    ''' <summary>The form's fields as a browser sends them: enabled inputs, checked boxes, selected options, text areas.</summary>
    Public Function Fields() As List(Of KeyValuePair(Of String, String))
        Dim result As New List(Of KeyValuePair(Of String, String))
        For Each element In Document.QuerySelectorAll("form input[name], form select[name], form textarea[name]")
            If element.HasAttribute("disabled") Then Continue For
            Dim name = element.GetAttribute("name")
            Select Case element.LocalName
                Case "input"
                    Dim type = If(element.GetAttribute("type"), "text").ToLowerInvariant()
                    If type = "submit" OrElse type = "image" OrElse type = "button" OrElse type = "file" Then Continue For
                    If (type = "checkbox" OrElse type = "radio") AndAlso Not element.HasAttribute("checked") Then Continue For
                    result.Add(New KeyValuePair(Of String, String)(name, If(element.GetAttribute("value"), If(type = "checkbox" OrElse type = "radio", "on", ""))))
                Case "select"
                    Dim options = element.QuerySelectorAll("option:not([disabled])")
                    Dim chosen = If(element.QuerySelector("option[selected]:not([disabled])"), options.FirstOrDefault())
                    If chosen IsNot Nothing Then result.Add(New KeyValuePair(Of String, String)(name, chosen.GetAttribute("value")))
                Case "textarea"
                    result.Add(New KeyValuePair(Of String, String)(name, element.TextContent))
            End Select
        Next
        Return result
    End Function

    ''' <summary>
    ''' Posts the form back with __EVENTTARGET = eventTarget. Each change replaces the field of that name (a radio list
    ''' or select takes the value given; Nothing removes the field, as an unticked box); a file is sent as an upload.
    ''' </summary>
    Public Sub Post(eventTarget As String, Optional changes As IDictionary(Of String, String) = Nothing, Optional eventArgument As String = "",
                    Optional fileField As String = Nothing, Optional fileName As String = Nothing, Optional fileBytes As Byte() = Nothing)
        Dim posted = Fields().Where(Function(f) f.Key <> "__EVENTTARGET" AndAlso f.Key <> "__EVENTARGUMENT").ToList()
        If changes IsNot Nothing Then
            posted.RemoveAll(Function(f) changes.ContainsKey(f.Key))
            posted.AddRange(changes.Where(Function(c) c.Value IsNot Nothing))
        End If
        posted.Add(New KeyValuePair(Of String, String)("__EVENTTARGET", eventTarget))
        posted.Add(New KeyValuePair(Of String, String)("__EVENTARGUMENT", eventArgument))
        Dim content As New MultipartFormDataContent()
        For Each field In posted
            content.Add(New StringContent(field.Value), field.Key)
        Next
        If fileField IsNot Nothing Then content.Add(New ByteArrayContent(fileBytes), fileField, fileName)
        Read(_client.PostAsync(PageUrl & If(Response.RequestMessage.RequestUri.Query, ""), content).Result)
    End Sub

    ''' <summary>Clicks an image button (posts its .x and .y).</summary>
    Public Sub ClickImage(name As String)
        Post("", New Dictionary(Of String, String) From {{name & ".x", "5"}, {name & ".y", "5"}})
    End Sub

    ''' <summary>The value that the control of this id shows: a box's text, a list's selected value.</summary>
    Public Function Value(id As String) As String
        Dim element = Document.GetElementById(id)
        Select Case element.LocalName
            Case "select"
                Dim chosen = If(element.QuerySelector("option[selected]"), element.QuerySelector("option"))
                Return chosen?.GetAttribute("value")
            Case "textarea"
                Return element.TextContent
            Case "input"
                Return If(element.GetAttribute("value"), "")
            Case Else
                ' A radio button list: the value of its checked button.
                Return element.QuerySelector("input[checked]")?.GetAttribute("value")
        End Select
    End Function

    Public Function Alerts() As List(Of String)
        Return Regex.Matches(Html, "window\.alert\('((?:[^'\\]|\\.)*)'\)").Cast(Of Match)().Select(Function(m) m.Groups(1).Value.Replace("\'", "'")).ToList()
    End Function

End Class
