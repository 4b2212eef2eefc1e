Imports System.Net
Imports System.Net.Http
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>A browser session against the running site: keeps cookies, follows redirects, posts forms back.</summary>
Public Class Site
    Public Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
    Private ReadOnly m_Client As HttpClient
    Public Property Url As Uri
    Public Property Html As String = ""

    Public Sub New()
        m_Client = New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = True}) With {.Timeout = TimeSpan.FromMinutes(5)}
    End Sub

    ''' <summary>Opens a page as a link on the current page would (the current page is sent as the Referer).</summary>
    Public Function [Get](ByVal path As String) As String
        Return Take(m_Client.SendAsync(Request(HttpMethod.Get, New Uri(New Uri(BaseUrl), path))).Result)
    End Function

    ''' <summary>Posts the current page's form back: its hidden and filled fields, the given values, and the button's name.</summary>
    Public Function Post(ByVal values As Dictionary(Of String, String), Optional ByVal button As String = Nothing) As String
        Dim form As New List(Of KeyValuePair(Of String, String))
        Dim add = Sub(name As String, value As String) form.Add(New KeyValuePair(Of String, String)(name, WebUtility.HtmlDecode(value)))
        For Each m As Match In Regex.Matches(Html, "<input(?:[^>""]|""[^""]*"")*>", RegexOptions.IgnoreCase)
            Dim name = Attr(m.Value, "name"), type = Attr(m.Value, "type").ToLower()
            If name = "" OrElse type = "submit" OrElse type = "image" OrElse type = "button" Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Not m.Value.ToLower().Contains("checked") Then Continue For
            ' a checkbox without a value attribute posts "on", as a browser sends it
            add(name, If((type = "checkbox" OrElse type = "radio") AndAlso Not Regex.IsMatch(m.Value, "\svalue\s*=", RegexOptions.IgnoreCase), "on", Attr(m.Value, "value")))
        Next
        For Each m As Match In Regex.Matches(Html, "<select[^>]*name=""([^""]+)""[^>]*>(.*?)</select>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim chosen = Regex.Matches(m.Groups(2).Value, "<option[^>]*selected[^>]*value=""([^""]*)""|<option[^>]*value=""([^""]*)""[^>]*selected", RegexOptions.IgnoreCase)
            For Each sel As Match In chosen
                add(m.Groups(1).Value, sel.Groups(1).Value & sel.Groups(2).Value)
            Next
            ' a list with nothing marked posts its first option, as a browser does
            Dim first = Regex.Match(m.Groups(2).Value, "<option[^>]*value=""([^""]*)""", RegexOptions.IgnoreCase)
            If chosen.Count = 0 AndAlso first.Success AndAlso Not m.Value.ToLower().Contains(" multiple") Then add(m.Groups(1).Value, first.Groups(1).Value)
        Next
        ' a browser drops the one new line that follows <textarea>
        For Each m As Match In Regex.Matches(Html, "<textarea[^>]*name=""([^""]+)""[^>]*>(?:\r?\n)?(.*?)</textarea>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            add(m.Groups(1).Value, m.Groups(2).Value)
        Next
        If values IsNot Nothing Then
            form.RemoveAll(Function(kv) values.ContainsKey(kv.Key))
            form.AddRange(values)
        End If
        If button IsNot Nothing Then form.Add(New KeyValuePair(Of String, String)(button, "x"))
        Dim action = WebUtility.HtmlDecode(Attr(Regex.Match(Html, "<form[^>]*>", RegexOptions.IgnoreCase).Value, "action"))
        Dim message = Request(HttpMethod.Post, New Uri(Url, action))
        ' written out by hand: FormUrlEncodedContent refuses forms over 64 KB (large view states)
        message.Content = New StringContent(String.Join("&", form.Select(Function(kv) WebUtility.UrlEncode(kv.Key) & "=" & WebUtility.UrlEncode(kv.Value))), Encoding.UTF8, "application/x-www-form-urlencoded")
        Return Take(m_Client.SendAsync(message).Result)
    End Function

    ''' <summary>Posts the form back as a control's __doPostBack would.</summary>
    Public Function PostBack(ByVal eventTarget As String, Optional ByVal eventArgument As String = "", Optional ByVal values As Dictionary(Of String, String) = Nothing) As String
        Dim all As New Dictionary(Of String, String)
        If values IsNot Nothing Then all = New Dictionary(Of String, String)(values)
        all("__EVENTTARGET") = eventTarget
        all("__EVENTARGUMENT") = eventArgument
        Return Post(all)
    End Function

    Private Function Request(ByVal method As HttpMethod, ByVal target As Uri) As HttpRequestMessage
        Dim message As New HttpRequestMessage(method, target)
        If Url IsNot Nothing Then message.Headers.Referrer = Url
        Return message
    End Function

    Private Function Take(ByVal response As HttpResponseMessage) As String
        Url = response.RequestMessage.RequestUri
        Html = response.Content.ReadAsStringAsync().Result
        Return Html
    End Function

    Private Shared Function Attr(ByVal tag As String, ByVal name As String) As String
        Dim m = Regex.Match(tag, "\s" & name & "\s*=\s*""([^""]*)""", RegexOptions.IgnoreCase)
        Return If(m.Success, m.Groups(1).Value, "")
    End Function
End Class
