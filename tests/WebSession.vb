Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' A browser for the tests: it keeps cookies, reads a page's form and posts it back as a click would,
''' and does not follow redirects, so a test reads where the site sends it.
''' </summary>
Public Class WebSession
    Private ReadOnly _cookies As New CookieContainer()
    Public Property Url As String
    Public Property Html As String = ""
    Public Property Body As String = ""
    Public Property Status As Integer
    Public Property Location As String
    Public Property ContentType As String
    Public Property SetCookies As String = ""

    Public Sub New()
        TestSite.Use()
    End Sub

    Private Sub Send(ByVal address As String, ByVal form As String)
        Dim request As HttpWebRequest = CType(WebRequest.Create(address), HttpWebRequest)
        request.CookieContainer = _cookies
        request.AllowAutoRedirect = False
        request.Timeout = 120000
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Using w As New StreamWriter(request.GetRequestStream())
                w.Write(form)
            End Using
        End If
        Dim response As HttpWebResponse
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            response = CType(ex.Response, HttpWebResponse)
        End Try
        Using response
            Status = CInt(response.StatusCode)
            Location = response.Headers("Location")
            ContentType = response.ContentType
            SetCookies = If(response.Headers("Set-Cookie"), "")
            Body = New StreamReader(response.GetResponseStream()).ReadToEnd()
        End Using
        If ContentType.StartsWith("text/html") AndAlso Status = 200 Then Html = Body
    End Sub

    ''' <summary>Opens a page, given by its path under the site.</summary>
    Public Function [Get](ByVal path As String) As WebSession
        Url = New Uri(New Uri(TestSite.BaseUrl), path).ToString()
        Send(Url, Nothing)
        Return Me
    End Function

    ''' <summary>Follows the redirect that the last response gave.</summary>
    Public Function Follow() As WebSession
        Return [Get](New Uri(New Uri(Url), Location).PathAndQuery)
    End Function

    ''' <summary>The fields the page's form would post: hidden and text inputs, checked boxes, selections.</summary>
    Public Function Fields() As Dictionary(Of String, String)
        Dim f As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input ([^>]*)>")
            Dim a As Dictionary(Of String, String) = Regex.Matches(m.Groups(1).Value, "(\w+)=""([^""]*)""").Cast(Of Match)().GroupBy(Function(x) x.Groups(1).Value).ToDictionary(Function(g) g.Key, Function(g) WebUtility.HtmlDecode(g.First().Groups(2).Value))
            If Not a.ContainsKey("name") Then Continue For
            Dim type As String = If(a.ContainsKey("type"), a("type"), "text")
            If type = "image" OrElse type = "submit" Then Continue For
            If (type = "radio" OrElse type = "checkbox") AndAlso Not a.ContainsKey("checked") Then Continue For
            f(a("name")) = If(a.ContainsKey("value"), a("value"), If(type = "checkbox", "on", ""))
        Next
        For Each m As Match In Regex.Matches(Html, "<select name=""([^""]+)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim selected As Match = Regex.Match(m.Groups(2).Value, "<option selected=""selected"" value=""([^""]*)""")
            If Not selected.Success Then selected = Regex.Match(m.Groups(2).Value, "value=""([^""]*)""")
            f(m.Groups(1).Value) = WebUtility.HtmlDecode(selected.Groups(1).Value)
        Next
        For Each m As Match In Regex.Matches(Html, "<textarea name=""([^""]+)""[^>]*>(.*?)</textarea>", RegexOptions.Singleline)
            f(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value.TrimStart(ControlChars.Cr, ControlChars.Lf))
        Next
        Return f
    End Function

    ''' <summary>
    ''' Posts the form back: target names the control that posts (a link button's or drop-down's
    ''' name, or an image button's name for an image click); values change fields, and Nothing as a
    ''' value leaves that field out.
    ''' </summary>
    Public Function Post(ByVal target As String, Optional ByVal values As Dictionary(Of String, String) = Nothing, Optional ByVal image As Boolean = False) As WebSession
        Dim f As Dictionary(Of String, String) = Fields()
        If values IsNot Nothing Then
            For Each kv As KeyValuePair(Of String, String) In values
                If kv.Value Is Nothing Then f.Remove(kv.Key) Else f(kv.Key) = kv.Value
            Next
        End If
        If image Then
            f(target & ".x") = "1"
            f(target & ".y") = "1"
            f("__EVENTTARGET") = ""
        Else
            f("__EVENTTARGET") = If(target, "")
        End If
        Send(Url, String.Join("&", f.Select(Function(kv) WebUtility.UrlEncode(kv.Key) & "=" & WebUtility.UrlEncode(kv.Value))))
        Return Me
    End Function

    ''' <summary>The page's text as a reader sees it: no tags, no scripts, spaces collapsed.</summary>
    Public Function Text() As String
        Dim t As String = Regex.Replace(Html, "(?s)<script.*?</script>", "")
        t = Regex.Replace(t, "<[^>]+>", " ")
        Return Regex.Replace(WebUtility.HtmlDecode(t), "\s+", " ")
    End Function

    ''' <summary>The form names of a field in every row of a table, in row order.</summary>
    Public Function RowFields(ByVal id As String) As List(Of String)
        Return Fields().Keys.Where(Function(k) k.EndsWith("$" & id)).OrderBy(Function(k) k).ToList()
    End Function

    ''' <summary>The form names of the controls of the rows whose text contains the given text.</summary>
    Public Function RowFormName(ByVal rowText As String, ByVal id As String) As String
        For Each row As Match In Regex.Matches(Html, "(?s)<tr>.*?</tr>")
            If Regex.Replace(row.Value, "<[^>]+>", " ").Contains(rowText) Then
                Dim m As Match = Regex.Match(row.Value, "name=""([^""]*\$" & Regex.Escape(id) & ")""")
                If m.Success Then Return m.Groups(1).Value
            End If
        Next
        Throw New InvalidOperationException("No row with " & rowText)
    End Function
End Class
