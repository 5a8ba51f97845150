Imports System.Net
Imports Xunit

' Runs against the site that scripts/start serves, on the receipts of tests/data.sql (hospital decimals 3):
' 900001 (TC1, today - 30 days, settles bill 000077), 900002 (TC2, today, settles bill 000077),
' 900003 (TC1, today - 31 days) and 000042 (TC2, today - 60 days).
Public Class PageTests
    ''' <summary>
    ''' Dates in the dd/MM/yyyy form the date boxes use. MonthAgo is the page's default from date,
    ''' so 900001, 30 days back, falls inside and 900003, 31 days back, falls just outside.
    ''' </summary>
    Private ReadOnly Today As String = Date.Today.ToString("dd/MM/yyyy")
    Private ReadOnly MonthAgo As String = Date.Today.AddDays(-30).ToString("dd/MM/yyyy")

    ''' <summary>
    ''' A new Browser means a new session; Open runs before any Click so the view state is in hand.
    ''' </summary>
    Private Function SignedIn() As Browser
        Dim browser As New Browser
        browser.SignIn("tester")
        browser.Open()
        Return browser
    End Function

    ''' <summary>
    ''' Posts btnSave. The customer is given only by the hidden code the picker would fill, and its
    ''' text box is left empty.
    ''' </summary>
    Private Function Search(ByVal fromDate As String, ByVal toDate As String, Optional ByVal receipt As String = "", Optional ByVal bill As String = "", Optional ByVal customerCode As String = "") As String
        Return SignedIn().Click("btnSave", New Dictionary(Of String, String) From {
            {"txtFromdate", fromDate}, {"txtTodate", toDate}, {"txtCustomer", ""}, {"hdnCustmer", customerCode},
            {"txtBatchNo", receipt}, {"txtInvoice", bill}})
    End Function

    ''' <summary>
    ''' Uses one session throughout: a redirect, a refused empty name, then a sign-in that returns
    ''' to the page.
    ''' </summary>
    <Fact>
    Public Sub SignInIsRequiredAndRefusesAnEmptyName()
        Dim browser As New Browser
        Dim answer = browser.Send(Browser.PagePath)
        Assert.Equal(HttpStatusCode.Found, answer.StatusCode)
        ' HttpUtility.UrlEncode writes the slashes as lower-case %2f.
        Assert.Equal("/Login.aspx?ReturnUrl=%2fInsurance%2fBillSettlementCancellation.aspx", answer.Headers.Location.OriginalString)

        answer = browser.SignIn("")
        Assert.Equal(HttpStatusCode.OK, answer.StatusCode)
        Assert.Contains("Please enter a user name.", answer.Content.ReadAsStringAsync().Result)
        ' The refused name left the session without a user, so the page still redirects.
        Assert.Equal(HttpStatusCode.Found, browser.Send(Browser.PagePath).StatusCode)

        answer = browser.SignIn("tester")
        Assert.Equal(Browser.PagePath, answer.Headers.Location.OriginalString)
        Assert.Equal(HttpStatusCode.OK, browser.Send(Browser.PagePath).StatusCode)
    End Sub

    <Fact>
    Public Sub OpensOnTheLast30DaysWithAmountsAtTheHospitalDecimals()
        Dim browser As New Browser
        browser.SignIn("tester")
        Dim html = browser.Open()
        Assert.Equal(MonthAgo, Browser.FieldValue(html, "txtFromdate"))
        Assert.Equal(Today, Browser.FieldValue(html, "txtTodate"))
        Assert.Contains("900001", html)
        Assert.Contains("900002", html)
        Assert.DoesNotContain("900003", html)
        Assert.DoesNotContain("000042", html)
        ' Amounts show three decimals with group separators, as hospital decimals 3 asks.
        Assert.Contains("1,234.500", html)
        Assert.Contains("12.250", html)
    End Sub

    <Fact>
    Public Sub ReceiptNumberIsZeroFilledAndListsThatReceiptWhateverTheDates()
        ' 000042 is 60 days old, outside the dates sent, yet it is listed: a receipt number
        ' outranks the dates, and 42 comes back padded to six digits.
        Dim answer = Search(MonthAgo, Today, receipt:="42")
        Assert.Equal("000042", Browser.FieldValue(answer, "txtBatchNo"))
        Assert.Equal(1, Browser.RowCount(answer))
        Assert.Contains("000042", answer)
    End Sub

    <Fact>
    Public Sub BillNumberListsTheReceiptsThatSettleIt()
        Dim answer = Search(MonthAgo, Today, bill:="77")
        Assert.Equal("000077", Browser.FieldValue(answer, "txtInvoice"))
        Assert.Equal(2, Browser.RowCount(answer))
        Assert.Contains("900001", answer)
        Assert.Contains("900002", answer)
        ' Both rows carry the padded bill number in a hidden field.
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(answer, "_Hidden1_\d"" type=""hidden"" value=""000077""").Count)
    End Sub

    <Fact>
    Public Sub PickedCustomerWithDatesListsThatCustomersReceipts()
        Dim browser = SignedIn()
        ' The search ignores case and matches any part of the name, so ALPHA finds exactly one
        ' customer.
        Dim suggestions = Text.Json.JsonDocument.Parse(browser.Send("/Insurance/CustomerSearch.ashx?term=ALPHA").Content.ReadAsStringAsync().Result).RootElement
        Assert.Equal(1, suggestions.GetArrayLength())
        Assert.Equal("Test Alpha Insurance", suggestions(0).GetProperty("label").GetString())
        Dim code = suggestions(0).GetProperty("code").GetString()
        Assert.Equal("TC1", code)

        ' TC1 also owns 900003, but at 31 days back it lies one day before the from date.
        Dim answer = Search(MonthAgo, Today, customerCode:=code)
        Assert.Equal(1, Browser.RowCount(answer))
        Assert.Contains("900001", answer)
        Assert.Contains("Test Alpha Insurance", answer)
    End Sub

    <Fact>
    Public Sub DatesOutOfOrderUnreadableOrWithoutToDateWarn()
        Assert.Contains("ShowError('Warning','From date should be less than to date');", Search(Today, MonthAgo))
        ' 31 February is no real date, so the from date fails to parse.
        Assert.Contains("ShowError('Warning','Error in From Date');", Search("31/02/2026", Today))
        Assert.Contains("ShowError('Warning','Please enter to date');", Search(MonthAgo, ""))
    End Sub

    <Fact>
    Public Sub AllFieldsEmptyWarns()
        ' With both dates and every other field empty, there is nothing to search by.
        Assert.Contains("ShowError('Warning','Please enter any field to search')", Search("", ""))
    End Sub

    <Fact>
    Public Sub ClearGoesBackToAFreshPage()
        Dim answer = SignedIn().Click("btnClear", New Dictionary(Of String, String) From {{"txtBatchNo", "42"}})
        ' During a partial postback ASP.NET AJAX turns a redirect into the delta's pageRedirect
        ' record, which here points at a fresh page.
        Assert.Matches("pageRedirect\|\|http://[^|]*/Insurance/BillSettlementCancellation\.aspx\|", answer)
    End Sub
End Class
