Imports System.Web
Imports System.Web.SessionState

' Stand-in for the program's sign-in page, which is not part of this project: a form that takes a user
' name, refuses an empty one, signs that user into the session and goes back to ReturnUrl.
Public Class LoginStub
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim userName As String = context.Request.Form("UserName")
        Dim message As String = ""
        If context.Request.HttpMethod = "POST" Then
            If Trim(userName) = "" Then
                message = "Please enter a user name."
            Else
                context.Session("UserName") = userName.Trim
                context.Response.Redirect(If(context.Request.QueryString("ReturnUrl"), "~/Insurance/BillSettlementCancellation.aspx"))
                Return
            End If
        End If
        context.Response.ContentType = "text/html"
        context.Response.Write("<!DOCTYPE html><html><head><title>Sign in</title></head><body><form method=""post""><p>" & message & _
            "</p>User name <input name=""UserName"" /> <input type=""submit"" value=""Sign in"" /></form></body></html>")
    End Sub

End Class
