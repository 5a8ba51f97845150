Imports Cylaza.Sysatro.CAS.Core

Namespace Cylaza.Sysatro.CAS.Domain

    Public Class InsuranceBLL
        Dim objDb As New ClassDbFunctions

        ' One row whose first cell counts the receipts with this receipt#.
        Public Function GetBatchCount(ByVal rcNo As String) As DataTable
            Return objDb.GetDataTable("SELECT COUNT(*) FROM RECPCOLLECTIONMAST WHERE RC_NO = @p0", rcNo)
        End Function

        ' The receipts to cancel, filtered by receipt# and bill# where given and by the caller's condition
        ' on RECPCOLLECTIONMAST; with a bill# each row also carries it as bilno.
        Public Function GetBillDetailsforCancellation(ByVal rcNo As String, ByVal billNo As String, ByVal condition As String) As DataTable
            Dim ssql As String = "SELECT RECPCOLLECTIONMAST.RC_NO AS Rc_No, RECPCOLLECTIONMAST.RCC_SLNO AS Rcc_slNo," & _
                " TO_CHAR(RECPCOLLECTIONMAST.RCD_DATE, 'DD/MM/YYYY') AS Rcd_Date, CUSTOMERMAST.CU_NAME AS Customer," & _
                " RECPCOLLECTIONMAST.RCC_CHQDDNO AS Rcc_Chqddno, RECPCOLLECTIONMAST.RCC_NEFTREFNO," & _
                " RECPCOLLECTIONMAST.RCC_AMOUNT AS Amount, RECPCOLLECTIONMAST.RCC_COLLECTEDAMT AS CollectedAmt," & _
                " RECPCOLLECTIONMAST.RCC_BALANCE AS Balance, RECPCOLLECTIONMAST.RCC_EXTRAAMT AS ExtraAmt"
            If billNo <> "" Then ssql &= ", RECPCOLLECTIONDETL.BIL_NO AS bilno"
            ssql &= " FROM RECPCOLLECTIONMAST JOIN CUSTOMERMAST ON CUSTOMERMAST.CU_CODE = RECPCOLLECTIONMAST.CU_CODE"
            If billNo <> "" Then ssql &= " JOIN RECPCOLLECTIONDETL ON RECPCOLLECTIONDETL.RCC_SLNO = RECPCOLLECTIONMAST.RCC_SLNO AND RECPCOLLECTIONDETL.BIL_NO = @p1"
            ssql &= " WHERE 1 = 1"
            If rcNo <> "" Then ssql &= " AND RECPCOLLECTIONMAST.RC_NO = @p0"
            ssql &= condition & " ORDER BY RECPCOLLECTIONMAST.RCD_DATE, RECPCOLLECTIONMAST.RC_NO"
            Return objDb.GetDataTable(ssql, rcNo, billNo)
        End Function

        ' The customers whose names contain the typed text, for the customer picker.
        Public Function GetCustomers(ByVal name As String) As DataTable
            Return objDb.GetDataTable("SELECT CU_CODE, CU_NAME FROM CUSTOMERMAST WHERE CU_NAME ILIKE '%' || @p0 || '%' ORDER BY CU_NAME", name)
        End Function

    End Class

End Namespace
