' Searches receipt batches that are up for cancellation and shows them in dgLIBatch. Page_Load
' reads the hospital decimal setting and, on the first request, fills a 30-day date range. It then
' rebuilds the grid through BindGrid("S") on every request. BindGrid either checks a padded batch
' number with GetBatchCount or falls through to a filtered search. BindBatchDetailsGrid builds an
' SQL condition in strCond from the dates and customer and passes it to
' GetBillDetailsforCancellation. RunScript sends warnings and the date picker setup to the
' browser.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data
Imports System.Math
Imports Cylaza.Sysatro.CAS.Domain
Imports Cylaza.Sysatro.CAS.Core
Imports DomainBLLObj = Cylaza.Sysatro.CAS.Domain
Imports System.Globalization
Imports System.Web.UI.WebControls.FontUnit
Imports System.Web.UI.HtmlControls

Partial Class Insurance_BillSettlementCancellation
    Inherits System.Web.UI.Page
    Dim ssql, erstring As String
    Dim objLogin As New ClassDbFunctions
    Dim dsData As New DataSet
    Dim CmbDset As New DataSet
    ''' <summary>
    ''' Holds the SQL filter text built by BindBatchDetailsGrid. Its first fragment is assigned
    ''' rather than appended, so an earlier value does not carry over.
    ''' </summary>
    Dim strCond As String
    Dim i As Int32
    Dim modules, rights As String
    Dim strArr As Array
    Dim _Criteria As New Criteria
    ''' <summary>
    ''' The hospital's decimal setting, copied into hdndecimal on each search.
    ''' </summary>
    Dim decimalCount As Decimal
    Dim _HospitalDto As New HospitalDto
    Dim _HospitalBll As New HospitalBLL

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Gen As New GenFunction
        Gen.CheckSession()
        Dim objInsBS = New InsuranceBLL
        DivNoContent.Visible = False
        ' Takes the first hospital record that Retrieve returns for an empty criteria.
        _HospitalDto = _HospitalBll.Retrieve(_Criteria).ElementAtOrDefault(0)
        decimalCount = Convert.ToDecimal(_HospitalDto.HospitalDecimal)
        ' Defaults are set only on the first request, so dates the user edits survive postbacks.
        If (Not IsPostBack) Then
            txtFromdate.Text = Gen.GetDateString(Date.Now.AddDays(-30), "dd/MM/yyyy")
            txtTodate.Text = Gen.GetDateString(Date.Now, "dd/MM/yyyy")
            txtCustomer.Focus()
        End If
        ' The grid is rebound on every request, postbacks included, so it reflects the current
        ' filter fields.
        BindGrid("S")
        RunScript("DatePicker();", False)
    End Sub

    Sub BindGrid(ByVal mode As String)
        Dim itmName, cnt As String
        Dim Package As DataTable
        Dim dt As New DataTable
        Dim dtSearch As New DataTable
        Dim dtTransaction As DataTable
        Dim dtTrlnk As DataTable
        dtTransaction = New DataTable
        dtTrlnk = New DataTable
        Dim rcno As String = ""

        ' Only mode "S" does anything, and any other value leaves the grid untouched.
        If mode = "S" Then
            If txtBatchNo.Text <> "" Then
                ' Batch numbers are left-padded to six digits, e.g. "42" becomes "000042", and the
                ' padded form is written back to the box.
                rcno = txtBatchNo.Text.PadLeft(6, "0")
                dt = (New DomainBLLObj.InsuranceBLL).GetBatchCount(rcno)
                txtBatchNo.Text = rcno
                Dim cnts As String = ""
                If dt.Rows.Count <> 0 Then
                    cnts = dt.Rows(0)(0).ToString
                End If
                ' VB treats a Nothing string as empty here. The search runs only when the count
                ' query returns a row whose first value is non-empty; otherwise the grid is not
                ' rebound.
                If cnts <> Nothing Then
                    BindBatchDetailsGrid(rcno)
                End If
            Else
                BindBatchDetailsGrid()

            End If
        End If
    End Sub

    Sub BindBatchDetailsGrid(Optional ByVal rcNo As String = "")
        Dim Settings As New HospitalSettingsDto
        Dim invno, rcnos As String
        Dim InvDetail As New DataTable
        Dim trans As New DataTable
        Dim dt As New DataTable
        Dim dtloc As New DataTable
        Dim InsBS As InsuranceBLL
        Dim gcn As GenFunction
        InsBS = New InsuranceBLL
        gcn = New GenFunction
        ' The invoice number is padded to six digits the same way as the batch number.
        invno = txtInvoice.Text
        If invno <> Nothing Then
            invno = txtInvoice.Text.Trim.PadLeft(6, "0")
            txtInvoice.Text = invno
        End If

        ' rcnos stays Nothing when no receipt number is given.
        If rcNo <> "" Then
            rcnos = rcNo.Trim.PadLeft(6, "0")
        End If
        hdndecimal.Value = decimalCount


        ' Date filtering applies only when From date is filled. A To date on its own is ignored,
        ' while From without To stops with a warning.
        If txtFromdate.Text <> "" Then
            If txtTodate.Text <> "" Then
                Dim fromDate As String = txtFromdate.Text
                Dim toDate As String = txtTodate.Text
                Dim dtfromDate As DateTime
                Dim dttoDate As DateTime
                ' Only the exact dd/MM/yyyy pattern parses, so a single-digit day or month fails.
                Dim isValidFromDate As Boolean = DateTime.TryParseExact(fromDate, _
                                                                    "dd/MM/yyyy", _
                                                                    CultureInfo.InvariantCulture, _
                                                                    DateTimeStyles.AdjustToUniversal, _
                                                                    dtfromDate)
                Dim isValidToDate As Boolean = DateTime.TryParseExact(toDate, _
                                                                    "dd/MM/yyyy", _
                                                                    CultureInfo.InvariantCulture, _
                                                                    DateTimeStyles.AdjustToUniversal, _
                                                                    dttoDate)

                ' Unparseable dates show a warning and stop the search.
                If isValidFromDate = False Then
                    RunScript("ShowError('Warning','Error in From Date');")
                    Exit Sub
                End If
                If isValidToDate = False Then
                    RunScript("ShowError('Warning','Error in To Date');")
                    Exit Sub
                End If
                ' Both bounds are inclusive and cover whole days, from 00:00:00 of the from date
                ' through 23:59:59 of the to date.
                If txtFromdate.Text <> "" Then strCond = " and RECPCOLLECTIONMAST.RCD_DATE >= To_Date('" & dtfromDate.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " 00:00:00','dd/MM/yyyy hh24:mi:ss') "
                If txtTodate.Text <> "" Then
                    strCond = strCond & " And RECPCOLLECTIONMAST.RCD_DATE <= To_Date('" & dttoDate.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " 23:59:59','dd/MM/yyyy hh24:mi:ss') "
                End If
                ' The order check runs after strCond is built, but exiting here means that
                ' condition is never used.
                If dtfromDate > dttoDate Then
                    RunScript("ShowError('Warning','From date should be less than to date');")
                    Exit Sub
                End If
            Else
                RunScript("ShowError('Warning','Please enter to date');")
                Exit Sub
            End If
        End If
        Dim strremv As String = ""
        Dim s As String
        If hdnCustmer.Value <> "" Then
            ' Single quotes are doubled so the customer code stays inside the SQL string literal.
            strCond = strCond & " and RECPCOLLECTIONMAST.CU_CODE = '" & hdnCustmer.Value.Replace("'", "''") & "'  "

        End If
        ' With a receipt number, the date and customer filters are dropped and an empty condition
        ' is passed.
        If rcNo <> "" Then
            InvDetail = (New DomainBLLObj.InsuranceBLL).GetBillDetailsforCancellation(rcnos, invno, "")
        Else
            InvDetail = (New DomainBLLObj.InsuranceBLL).GetBillDetailsforCancellation(rcnos, invno, strCond)
        End If

        ' When no invoice is given, an empty bilno column is inserted at position 6 and blanked
        ' for every row.
        If invno <> Nothing Then
            invno = txtInvoice.Text.Trim.PadLeft(6, "0")

        Else
            InvDetail.Columns.Add("bilno").SetOrdinal(6)
            For j As Integer = 0 To InvDetail.Rows.Count - 1
                InvDetail.Rows(j).Item("bilno") = ""
            Next


        End If
        ' Both branches bind, so an empty result still clears the grid.
        If InvDetail.Rows.Count > 0 Then
            dgLIBatch.DataSource = InvDetail
            dgLIBatch.DataBind()
        Else
            dgLIBatch.DataSource = InvDetail
            dgLIBatch.DataBind()
        End If

    End Sub

    Private Sub RunScript(ByVal Script As String, Optional ByVal addScriptTag As Boolean = False)
        If addScriptTag Then
            ' With addScriptTag, the script is deferred to document ready and then fires a change
            ' event on #rmbType.
            Script = "$(document).ready(function() {   " & Script & "});$('#rmbType').trigger('change');"
        End If
        ' The key mixes a timestamp with Rnd, so several scripts registered in one request get
        ' distinct keys.
        ScriptManager.RegisterClientScriptBlock(Me, Me.GetType(), DateTime.Now.ToString("yyyyMMddHHmmss") & CStr(Rnd(1500)), Script, True)
    End Sub


    Protected Sub btnShow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        ' At least one search field must be filled; an empty form only shows a warning.
        If txtBatchNo.Text = "" And txtCustomer.Text = "" And txtFromdate.Text = "" And txtTodate.Text = "" And txtInvoice.Text = "" Then
            RunScript("ShowError('Warning','Please enter any field to search')")
            Exit Sub
        Else
            ' Resets the selection marker before the grid is rebound.
            hidSelect.Value = 0
            BindGrid("S")
        End If

    End Sub
    Protected Sub btnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.Click
        ' Redirecting to the same URL starts a fresh GET, which clears every field back to its
        ' defaults.
        Response.Redirect(System.Web.HttpContext.Current.Request.Url.ToString(), True)
    End Sub

End Class
