''' <summary>
''' Uses the served page as a browser does: keeps the session cookie, reads the form's fields from each
''' answer and posts them back with __EVENTTARGET naming the control that was used.
''' </summary>
Public Class Browser

    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False})
    Private ReadOnly pageUrl As Uri

    Public Html As String
    Public Status As HttpStatusCode
    Public Location As String
    ''' <summary>The fields as the browser would post them; a test changes them before it posts.</summary>
    Public ReadOnly Fields As New Dictionary(Of String, String())

    Public Sub New(jobType As String, Optional site As String = "APP_URL")
        pageUrl = New Uri(Environment.GetEnvironmentVariable(site) & "/passwords/discovery/addaccountjob.aspx?JobType=" & jobType)
        Take(client.GetAsync(pageUrl).Result)
    End Sub

    Public Sub Post(eventTarget As String)
        Fields("__EVENTTARGET") = {eventTarget}
        Dim body = String.Join("&", From field In Fields, value In field.Value Select WebUtility.UrlEncode(field.Key) & "=" & WebUtility.UrlEncode(value))
        Take(client.PostAsync(pageUrl, New StringContent(body, Text.Encoding.UTF8, "application/x-www-form-urlencoded")).Result)
    End Sub

    ''' <summary>Sets a control's values and posts the form back, as its automatic postback does.</summary>
    Public Sub Change(name As String, values As String())
        Fields(name) = values
        Post(name)
    End Sub

    ''' <summary>The texts of a select's options, or of a checkbox list's labels.</summary>
    Public Function Items(name As String) As String()
        Dim list = Regex.Match(Html, "<(select|div) id=""" & name & """.*?</\1>", RegexOptions.Singleline).Value
        Return (From item As Match In Regex.Matches(list, "(<option[^>]*>|<input type=""checkbox""[^>]*/>)([^<]*)<") Select WebUtility.HtmlDecode(item.Groups(2).Value.Trim())).ToArray()
    End Function

    ''' <summary>The first value the browser would post for the field, or Nothing.</summary>
    Public Function Value(name As String) As String
        Return If(Fields.ContainsKey(name), Fields(name)(0), Nothing)
    End Function

    Public Function Shows(id As String) As Boolean
        Return Html.Contains("id=""" & id & """")
    End Function

    Private Sub Take(response As HttpResponseMessage)
        Status = response.StatusCode
        Location = If(response.Headers.Location Is Nothing, Nothing, response.Headers.Location.OriginalString)
        Html = response.Content.ReadAsStringAsync().Result
        Fields.Clear()
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>")
            Dim type = Attribute(input.Value, "type"), name = Attribute(input.Value, "name")
            If name Is Nothing OrElse ((type = "checkbox" OrElse type = "radio") AndAlso Attribute(input.Value, "checked") Is Nothing) Then Continue For
            Add(name, If(Attribute(input.Value, "value"), If(type = "checkbox", "on", "")))
        Next
        For Each list As Match In Regex.Matches(Html, "<select\b([^>]*)>(.*?)</select>", RegexOptions.Singleline)
            Dim options = Regex.Matches(list.Groups(2).Value, "<option\b[^>]*>").Cast(Of Match).Select(Function(o) o.Value).ToList()
            Dim chosen = If(options.FirstOrDefault(Function(o) Attribute(o, "selected") IsNot Nothing), options.FirstOrDefault())
            If chosen IsNot Nothing Then Add(Attribute(list.Groups(1).Value, "name"), Attribute(chosen, "value"))
        Next
    End Sub

    Private Sub Add(name As String, value As String)
        Fields(name) = If(Fields.ContainsKey(name), Fields(name).Concat({value}).ToArray(), {value})
    End Sub

    Private Shared Function Attribute(tag As String, name As String) As String
        Dim found = Regex.Match(tag, "\s" & name & "=""([^""]*)""")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

End Class
