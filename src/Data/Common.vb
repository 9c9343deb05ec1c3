Imports System.Text
Imports System.Web

Namespace Passwordstate.Common

    Public Module CommonFunctions

        ''' <summary>
        ''' Sends a request that has no signed-in user to the sign-in page, which returns to path.
        ''' </summary>
        Public Sub QuerySessionStatus(ByVal path As String)
            Dim context As HttpContext = HttpContext.Current
            If context.Session("UserID") Is Nothing Then
                context.Response.Redirect("/login.aspx?ReturnUrl=" + HttpUtility.UrlEncode(path))
            End If
        End Sub

        ''' <summary>
        ''' The style block for a page's head, built from the rules stored in the CSSStyling table.
        ''' </summary>
        Public Function ReturnCSSStyling() As String
            Dim css As New StringBuilder("<style type=""text/css"">" + Environment.NewLine)
            For Each dr As DataRow In QueryTable("SELECT Selector, Declarations FROM CSSStyling ORDER BY StyleID").Rows
                css.AppendLine(dr("Selector").ToString() + " { " + dr("Declarations").ToString() + " }")
            Next
            Return css.Append("</style>").ToString()
        End Function

        Public Function GetCurrentDateTime() As DateTime
            Return DateTime.Now
        End Function

    End Module

End Namespace
