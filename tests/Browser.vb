Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports System.Web

''' <summary>
''' Opens the served page as a browser does: keeps the session cookie, and posts the page's form
''' back with every field a browser would send (hidden fields, text boxes, chosen options, ticked
''' boxes), the postback target and any field changes.
''' </summary>
Public Class Browser

    Public Shared ReadOnly SiteUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8181")
    Private ReadOnly client As HttpClient
    Private path As String

    Public Html As String = ""
    Public Status As HttpStatusCode
    ''' <summary>Where the last response redirected to, or Nothing.</summary>
    Public Location As String

    Public Sub New(Optional ByVal site As String = Nothing)
        client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer, .AllowAutoRedirect = False}) With {.BaseAddress = New Uri(If(site, SiteUrl))}
        client.DefaultRequestHeaders.UserAgent.ParseAdd("Mozilla/5.0 (X11; Linux x86_64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/120.0 Safari/537.36")
    End Sub

    Public Function Open(ByVal url As String) As Browser
        path = url
        Return Send(client.GetAsync(url).Result)
    End Function

    ''' <summary>Fills in the sign-in page that a request was sent to, and submits it.</summary>
    Public Function SignIn(ByVal userID As String) As Browser
        Return Send(client.PostAsync(Location, New FormUrlEncodedContent({New KeyValuePair(Of String, String)("UserID", userID)})).Result)
    End Function

    ''' <summary>
    ''' Posts the form back, as __doPostBack(target, argument) does. Changes are name, value pairs that
    ''' replace every value of that name (a name given twice posts both values; Nothing posts none).
    ''' </summary>
    Public Function PostBack(ByVal target As String, ByVal argument As String, ByVal ParamArray changes() As String) As Browser
        Dim fields As List(Of KeyValuePair(Of String, String)) = FormFields()
        changes = {"__EVENTTARGET", target, "__EVENTARGUMENT", argument}.Concat(changes).ToArray()
        For index As Integer = 0 To changes.Length - 1 Step 2
            Dim name As String = changes(index)
            If Enumerable.Range(0, index \ 2).All(Function(pair) changes(2 * pair) <> name) Then fields.RemoveAll(Function(field) field.Key = name)
            If changes(index + 1) IsNot Nothing Then fields.Add(New KeyValuePair(Of String, String)(name, changes(index + 1)))
        Next
        Return Send(client.PostAsync(path, New FormUrlEncodedContent(fields)).Result)
    End Function

    ''' <summary>Clicks an element (a start tag from Element or Link) that posts back, with field changes.</summary>
    Public Function Click(ByVal tag As String, ByVal ParamArray changes() As String) As Browser
        Dim script As String = HttpUtility.HtmlDecode(Attribute(tag, "onclick") + Attribute(tag, "href") + Attribute(tag, "onchange"))
        Dim postBackCall As Match = Regex.Match(script, "(?:__doPostBack|WebForm_DoPostback)\(\\?['""]([^'""\\]*)\\?['""]\s*,\s*\\?['""]([^'""\\]*)")
        Assert.True(postBackCall.Success, "no postback in " + tag)
        Return PostBack(postBackCall.Groups(1).Value, postBackCall.Groups(2).Value, changes)
    End Function

    Private Function Send(ByVal response As HttpResponseMessage) As Browser
        Status = response.StatusCode
        Location = If(response.Headers.Location Is Nothing, Nothing, HttpUtility.UrlDecode(response.Headers.Location.OriginalString))
        Html = response.Content.ReadAsStringAsync().Result
        Return Me
    End Function

    Public Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        Dim found As Match = Regex.Match(tag, "\s" + name + "\s*=\s*(""([^""]*)""|'([^']*)')", RegexOptions.IgnoreCase)
        If Not found.Success Then Return Nothing
        Return HttpUtility.HtmlDecode(found.Groups(2).Value + found.Groups(3).Value)
    End Function

    ''' <summary>The fields that a browser would post from the page as it stands.</summary>
    Public Function FormFields() As List(Of KeyValuePair(Of String, String))
        Dim fields As New List(Of KeyValuePair(Of String, String))
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>", RegexOptions.IgnoreCase)
            Dim tag As String = input.Value, name As String = Attribute(tag, "name")
            Dim type As String = If(Attribute(tag, "type"), "text").ToLowerInvariant()
            If name Is Nothing OrElse Attribute(tag, "disabled") IsNot Nothing OrElse {"submit", "button", "image"}.Contains(type) Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Attribute(tag, "checked") Is Nothing Then Continue For
            fields.Add(New KeyValuePair(Of String, String)(name, If(Attribute(tag, "value"), If(type = "checkbox" OrElse type = "radio", "on", ""))))
        Next
        For Each list As Match In Regex.Matches(Html, "(<select\b[^>]*>)(.*?)</select>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim name As String = Attribute(list.Groups(1).Value, "name")
            Dim options As MatchCollection = Regex.Matches(list.Groups(2).Value, "<option\b[^>]*>", RegexOptions.IgnoreCase)
            If name Is Nothing OrElse options.Count = 0 Then Continue For
            Dim chosen As String = Attribute(options(0).Value, "value")
            For Each item As Match In options
                If Attribute(item.Value, "selected") IsNot Nothing Then chosen = Attribute(item.Value, "value")
            Next
            fields.Add(New KeyValuePair(Of String, String)(name, chosen))
        Next
        Return fields
    End Function

    ''' <summary>The start tag of the element with this id or name, or Nothing.</summary>
    Public Function Element(ByVal idOrName As String) As String
        Dim found As Match = Regex.Match(Html, "<[a-z]+\b[^>]*\s(?:id|name)=""" + Regex.Escape(idOrName) + """[^>]*>", RegexOptions.IgnoreCase)
        Return If(found.Success, found.Value, Nothing)
    End Function

    ''' <summary>The start tag of the first link whose text ends with this text, or Nothing.</summary>
    Public Function Link(ByVal text As String) As String
        Dim found As Match = Regex.Match(Html, "(<a\b[^>]*>)(?:(?!</a>).)*?" + Regex.Escape(text) + "</a>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Return If(found.Success, found.Groups(1).Value, Nothing)
    End Function

    ''' <summary>The texts of the options of a drop-down list, and the chosen one's value.</summary>
    Public Function Options(ByVal name As String, Optional ByRef chosen As String = Nothing) As List(Of String)
        Dim list As Match = Regex.Match(Html, "<select\b[^>]*\sname=""" + Regex.Escape(name) + """[^>]*>(.*?)</select>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Dim texts As New List(Of String)
        For Each item As Match In Regex.Matches(list.Groups(1).Value, "(<option\b[^>]*>)(.*?)</option>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            texts.Add(HttpUtility.HtmlDecode(item.Groups(2).Value.Trim()))
            If Attribute(item.Groups(1).Value, "selected") IsNot Nothing Then chosen = Attribute(item.Groups(1).Value, "value")
        Next
        Return texts
    End Function

End Class
