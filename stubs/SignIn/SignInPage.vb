' Stand-in for the wider product's sign-in service, which is not part of these files. It asks for a
' user ID, checks no password, sets Session("UserID"), sets Session("PassiveNode") from this node's
' "PassiveNode" setting in web.config, and returns to the ReturnUrl it was given.
Imports System.Web
Imports System.Web.Configuration
Imports System.Web.SessionState

Namespace SignIn

    Public Class SignInPage
        Implements IHttpHandler, IRequiresSessionState

        Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
            Get
                Return True
            End Get
        End Property

        Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
            Dim returnUrl As String = If(context.Request("ReturnUrl"), "/")
            Dim userID As String = context.Request.Form("UserID")

            If context.Request.HttpMethod = "POST" AndAlso Not String.IsNullOrEmpty(userID) Then
                context.Session("UserID") = userID
                context.Session("PassiveNode") = CBool(If(WebConfigurationManager.AppSettings("PassiveNode"), "False"))
                context.Response.Redirect(returnUrl, False)
                Return
            End If

            context.Response.ContentType = "text/html"
            context.Response.Write("<!DOCTYPE html><html><head><title>Sign in</title></head><body>" +
                "<form method=""post"" action=""/login.aspx?ReturnUrl=" + HttpUtility.UrlEncode(returnUrl) + """>" +
                "<label>User ID <input type=""text"" name=""UserID"" autofocus=""autofocus"" /></label> " +
                "<input type=""submit"" value=""Sign in"" /></form></body></html>")
        End Sub

    End Class

End Namespace
