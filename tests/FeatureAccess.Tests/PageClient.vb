''' <summary>Opens the started site's pages and posts their forms back as a browser does.</summary>
Public Class PageClient

    ''' <summary>
    ''' FEATUREACCESS_URL overrides the local default address; every page path is relative to the
    ''' featureaccess folder.
    ''' </summary>
    Public Shared ReadOnly Root As String = If(Environment.GetEnvironmentVariable("FEATUREACCESS_URL"), "http://127.0.0.1:8080") & "/admin/featureaccess/"

    Private ReadOnly Http As New HttpClient
    Public Property Url As String
    Public Property Html As String

    Public Function Open(page As String) As PageClient
        ' One HttpClient per instance keeps any cookies across requests made through it.
        Return Load(Http.GetAsync(Root & page).Result)
    End Function

    ''' <summary>Posts the form as a click on target does, with name/value pairs changed.</summary>
    Public Function PostBack(target As String, ParamArray changes As String()) As PageClient
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input ([^>]*)>")
            Dim name = Attr(input.Value, "name"), type = Attr(input.Value, "type")
            ' As a browser does, the form sends hidden fields such as view state and checked
            ' radios, but no submit buttons; a clicked button is added through changes.
            If name Is Nothing OrElse type = "submit" OrElse input.Value.Contains("disabled") OrElse
                (type = "radio" AndAlso Not input.Value.Contains("checked")) Then Continue For
            fields(name) = If(Attr(input.Value, "value"), "")
        Next
        For Each area As Match In Regex.Matches(Html, "<textarea [^>]*name=""([^""]*)""[^>]*>(.*?)</textarea>", RegexOptions.Singleline)
            ' The leading line break that the rendered markup puts before a text area's text is
            ' dropped, so posting the text back leaves it unchanged.
            fields(area.Groups(1).Value) = WebUtility.HtmlDecode(area.Groups(2).Value).TrimStart(ChrW(13), ChrW(10))
        Next
        fields("__EVENTTARGET") = target
        ' The argument is cleared first; changes are name/value pairs applied afterwards, so a
        ' test can set __EVENTARGUMENT, as the tab clicks do.
        fields("__EVENTARGUMENT") = ""
        For i = 0 To changes.Length - 1 Step 2
            fields(changes(i)) = changes(i + 1)
        Next
        Dim body = String.Join("&", fields.Select(Function(f) WebUtility.UrlEncode(f.Key) & "=" & WebUtility.UrlEncode(f.Value)))
        ' Posting to the current Url sends the form back to the page it came from.
        Return Load(Http.PostAsync(Url, New StringContent(body, Text.Encoding.UTF8, "application/x-www-form-urlencoded")).Result)
    End Function

    Private Function Load(response As HttpResponseMessage) As PageClient
        ' A non-success status, such as the 404 for an unknown feature, throws here.
        response.EnsureSuccessStatusCode()
        ' After a redirect the request URI is the final page, so later postbacks go there.
        Url = response.RequestMessage.RequestUri.ToString()
        Html = response.Content.ReadAsStringAsync().Result
        Return Me
    End Function

    Private Shared Function Attr(tag As String, name As String) As String
        Dim found = Regex.Match(tag, "\b" & name & "=""([^""]*)""")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    ''' <summary>The value of the checked radio button of a list.</summary>
    Public Function Checked(list As String) As String
        ' Nothing is returned when no item is checked; SingleOrDefault throws if more than one is.
        Return Regex.Matches(Html, "<input [^>]*>").Cast(Of Match)().
            Where(Function(m) Attr(m.Value, "name") = list AndAlso m.Value.Contains("checked")).Select(Function(m) Attr(m.Value, "value")).SingleOrDefault()
    End Function

    ''' <summary>The value of a text box, or the lines of a text area.</summary>
    Public Function Value(id As String) As String
        Dim area = Regex.Match(Html, "<textarea [^>]*id=""" & id & """[^>]*>(.*?)</textarea>", RegexOptions.Singleline)
        ' Text-area text is trimmed, so leading and trailing blank lines are not compared.
        If area.Success Then Return WebUtility.HtmlDecode(area.Groups(1).Value).Trim()
        ' A missing input gives an empty match, so the result is "" rather than Nothing.
        Return If(Attr(Regex.Match(Html, "<input [^>]*id=""" & id & """[^>]*>").Value, "value"), "")
    End Function

    ''' <summary>The messages that the page shows in alerts.</summary>
    Public ReadOnly Property Alerts As String()
        Get
            ' Only the double-quoted form that ShowMessage writes is matched, and escaped
            ' characters are left as they are.
            Return Regex.Matches(Html, "alert\(""(.*?)""\);").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
        End Get
    End Property

    ''' <summary>The ID of the page view that the multi-page shows.</summary>
    Public ReadOnly Property ShownView As String
        Get
            ' Only the selected page view is rendered, so the first div inside RadMultiPage1 is
            ' the one shown; the result is "" when none is rendered.
            Return Regex.Match(Html, "id=""RadMultiPage1""[^>]*>\s*<div id=""(\w+)""").Groups(1).Value
        End Get
    End Property

End Class
