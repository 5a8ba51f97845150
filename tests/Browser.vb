Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

' Talks to the running site as a browser does: keeps the session cookie, and posts the page back
' asynchronously (as UpdatePanel1 does) with the view state of the last answer.
Public Class Browser
    Public Const PagePath As String = "/Insurance/BillSettlementCancellation.aspx"
    Private ReadOnly Client As HttpClient
    ''' <summary>
    ''' Hidden values from the last answer. Keep resets them after each Open and Click, and the next
    ''' Click posts them back; they are empty before Open.
    ''' </summary>
    Private ViewState, EventValidation As String

    Public Sub New()
        Dim site As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
        ' Redirects are not followed, so tests can see the 302 and its Location; the cookie
        ' container keeps the session. SITE_URL overrides the local address.
        Client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer, .AllowAutoRedirect = False}) With {.BaseAddress = New Uri(site)}
    End Sub

    ''' <summary>
    ''' A form makes a POST, otherwise a GET; async adds the header of an ASP.NET AJAX partial
    ''' postback.
    ''' </summary>
    Public Function Send(ByVal path As String, Optional ByVal form As Dictionary(Of String, String) = Nothing, Optional ByVal async As Boolean = False) As HttpResponseMessage
        Dim request As New HttpRequestMessage(If(form Is Nothing, HttpMethod.Get, HttpMethod.Post), path)
        If form IsNot Nothing Then request.Content = New FormUrlEncodedContent(form)
        If async Then request.Headers.Add("X-MicrosoftAjax", "Delta=true")
        Return Client.Send(request)
    End Function

    Public Function SignIn(ByVal userName As String) As HttpResponseMessage
        Return Send("/Login.aspx?ReturnUrl=" & Uri.EscapeDataString(PagePath), New Dictionary(Of String, String) From {{"UserName", userName}})
    End Function

    ' Opens the page; its text.
    Public Function Open() As String
        ' A full page holds the hidden fields as input tags, read by id and value.
        Return Keep(Send(PagePath).Content.ReadAsStringAsync().Result, "id=""{0}"" value=""([^""]*)""")
    End Function

    ' Clicks a button of UpdatePanel1 with these search fields; the answer's text.
    Public Function Click(ByVal button As String, ByVal fields As Dictionary(Of String, String)) As String
        ' ScriptManager1 takes panel|control; the button's own name=value pair is what makes the
        ' page raise its click.
        fields("ScriptManager1") = "UpdatePanel1|" & button
        fields("__ASYNCPOST") = "true"
        fields("__VIEWSTATE") = ViewState
        fields("__EVENTVALIDATION") = EventValidation
        fields(button) = button
        ' A partial answer comes as pipe-separated delta records, with hidden fields written as
        ' |hiddenField|name|value|.
        Return Keep(Send(PagePath, fields, True).Content.ReadAsStringAsync().Result, "\|hiddenField\|{0}\|([^|]*)\|")
    End Function

    Private Function Keep(ByVal text As String, ByVal pattern As String) As String
        ' A field absent from the answer leaves an empty string.
        ViewState = Regex.Match(text, String.Format(pattern, "__VIEWSTATE")).Groups(1).Value
        EventValidation = Regex.Match(text, String.Format(pattern, "__EVENTVALIDATION")).Groups(1).Value
        Return text
    End Function

    Public Shared Function FieldValue(ByVal html As String, ByVal name As String) As String
        ' Takes the first input tag with that name, then its value; no such tag or value gives an
        ' empty string.
        Dim tag As String = Regex.Match(html, "<input[^>]*name=""" & name & """[^>]*>").Value
        Return Regex.Match(tag, "value=""([^""]*)""").Groups(1).Value
    End Function

    Public Shared Function RowCount(ByVal html As String) As Integer
        ' Counts occurrences of _hidReqNo_, taken as one per listed row.
        Return Regex.Matches(html, "_hidReqNo_").Count
    End Function
End Class
