Imports System.Web
Imports System.Globalization

Namespace Cylaza.Sysatro.CAS.Core

    Public Class GenFunction

        ' Sends a visitor whose session holds no signed-in user to the sign-in page, with the address
        ' of the page to come back to.
        Public Sub CheckSession()
            Dim context As HttpContext = HttpContext.Current
            If context.Session("UserName") Is Nothing Then
                context.Response.Redirect("~/Login.aspx?ReturnUrl=" & HttpUtility.UrlEncode(context.Request.RawUrl))
            End If
        End Sub

        Public Function GetDateString(ByVal value As Date, ByVal format As String) As String
            Return value.ToString(format, CultureInfo.InvariantCulture)
        End Function

    End Class

    ' What to retrieve; no call narrows it yet.
    Public Class Criteria
    End Class

End Namespace
