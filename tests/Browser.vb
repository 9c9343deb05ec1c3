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

    Public Sub New()
        client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer, .AllowAutoRedirect = False}) With {.BaseAddress = New Uri(SiteUrl)}
    End Sub

    Public Function Open(ByVal url As String) As Browser
        path = url
        Return Send(client.GetAsync(url).Result)
    End Function

    ''' <summary>Signs in through the sign-in page, as the user would when sent there.</summary>
    Public Function SignIn(ByVal userID As String) As Browser
        Return Send(client.PostAsync("/login.aspx?ReturnUrl=%2f", New FormUrlEncodedContent(New Dictionary(Of String, String) From {{"UserID", userID}})).Result)
    End Function

    ''' <summary>
    ''' Posts the form back, as __doPostBack(target, argument) does; changes are name, value pairs,
    ''' a value of Nothing leaving the field out (an unticked box).
    ''' </summary>
    Public Function PostBack(ByVal target As String, ByVal argument As String, ByVal ParamArray changes() As String) As Browser
        Dim fields As Dictionary(Of String, String) = FormFields()
        fields("__EVENTTARGET") = target
        fields("__EVENTARGUMENT") = argument
        For index As Integer = 0 To changes.Length - 1 Step 2
            If changes(index + 1) Is Nothing Then fields.Remove(changes(index)) Else fields(changes(index)) = changes(index + 1)
        Next
        Return Send(client.PostAsync(path, New FormUrlEncodedContent(fields)).Result)
    End Function

    Private Function Send(ByVal response As HttpResponseMessage) As Browser
        Status = response.StatusCode
        Location = If(response.Headers.Location Is Nothing, Nothing, HttpUtility.UrlDecode(response.Headers.Location.OriginalString))
        Html = response.Content.ReadAsStringAsync().Result
        Return Me
    End Function

    Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        Dim found As Match = Regex.Match(tag, "\s" + name + "\s*=\s*(""([^""]*)""|'([^']*)')", RegexOptions.IgnoreCase)
        If Not found.Success Then Return Nothing
        Return HttpUtility.HtmlDecode(found.Groups(2).Value + found.Groups(3).Value)
    End Function

    ''' <summary>The fields that a browser would post from the page as it stands.</summary>
    Public Function FormFields() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>", RegexOptions.IgnoreCase)
            Dim tag As String = input.Value, name As String = Attribute(tag, "name")
            Dim type As String = If(Attribute(tag, "type"), "text").ToLowerInvariant()
            If name Is Nothing OrElse Attribute(tag, "disabled") IsNot Nothing OrElse {"submit", "button", "image"}.Contains(type) Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Attribute(tag, "checked") Is Nothing Then Continue For
            fields(name) = If(Attribute(tag, "value"), If(type = "checkbox" OrElse type = "radio", "on", ""))
        Next
        For Each list As Match In Regex.Matches(Html, "(<select\b[^>]*>)(.*?)</select>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim name As String = Attribute(list.Groups(1).Value, "name")
            Dim options As MatchCollection = Regex.Matches(list.Groups(2).Value, "<option\b[^>]*>", RegexOptions.IgnoreCase)
            If name Is Nothing OrElse options.Count = 0 Then Continue For
            Dim chosen As String = Attribute(options(0).Value, "value")
            For Each item As Match In options
                If Attribute(item.Value, "selected") IsNot Nothing Then chosen = Attribute(item.Value, "value")
            Next
            fields(name) = chosen
        Next
        For Each area As Match In Regex.Matches(Html, "(<textarea\b[^>]*>)(.*?)</textarea>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim name As String = Attribute(area.Groups(1).Value, "name")
            If name IsNot Nothing Then fields(name) = HttpUtility.HtmlDecode(area.Groups(2).Value)
        Next
        Return fields
    End Function

    ''' <summary>The start tag of the element with this id, or Nothing.</summary>
    Public Function Element(ByVal id As String) As String
        Dim found As Match = Regex.Match(Html, "<[a-z]+\b[^>]*\sid=""" + Regex.Escape(id) + """[^>]*>", RegexOptions.IgnoreCase)
        Return If(found.Success, found.Value, Nothing)
    End Function

End Class
