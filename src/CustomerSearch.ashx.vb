Imports System.Web
Imports System.Web.SessionState
Imports System.Web.Script.Serialization
Imports Cylaza.Sysatro.CAS.Core
Imports Cylaza.Sysatro.CAS.Domain

' The customer picker's suggestions: the customers whose names contain ?term=, as jQuery UI's
' autocomplete reads them (label, value) with each customer's code.
Public Class Insurance_CustomerSearch
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim Gen As New GenFunction
        Gen.CheckSession()
        Dim customers As New List(Of Object)
        For Each row As DataRow In (New InsuranceBLL).GetCustomers(context.Request.QueryString("term")).Rows
            customers.Add(New Dictionary(Of String, String) From {{"label", row("CU_NAME")}, {"value", row("CU_NAME")}, {"code", row("CU_CODE")}})
        Next
        context.Response.ContentType = "application/json"
        context.Response.Write(New JavaScriptSerializer().Serialize(customers))
    End Sub

End Class
