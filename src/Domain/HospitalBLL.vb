Imports Cylaza.Sysatro.CAS.Core

Namespace Cylaza.Sysatro.CAS.Domain

    Public Class HospitalDto
        ' How many decimals amounts show.
        Public Property HospitalDecimal As Integer
    End Class

    Public Class HospitalSettingsDto
    End Class

    Public Class HospitalBLL
        Dim objDb As New ClassDbFunctions

        ''' <summary>
        ''' Returns one HospitalDto per HOSPITALMAST row, in the order the database gives them; an
        ''' empty table yields an empty list, never Nothing.
        ''' </summary>
        Public Function Retrieve(ByVal _Criteria As Criteria) As List(Of HospitalDto)
            Dim hospitals As New List(Of HospitalDto)
            For Each row As DataRow In objDb.GetDataTable("SELECT HS_DECIMAL FROM HOSPITALMAST").Rows
                ' The Object cell converts to Integer at run time, so a NULL HS_DECIMAL would
                ' throw here.
                hospitals.Add(New HospitalDto With {.HospitalDecimal = row("HS_DECIMAL")})
            Next
            Return hospitals
        End Function
    End Class

End Namespace
