Imports System.Configuration
Imports Npgsql

Namespace Cylaza.Sysatro.CAS.Core

    ' The database helper that the BLLs use: runs a query on the "CAS" connection string of web.config,
    ' its values passed as the parameters @p0, @p1, ...
    Public Class ClassDbFunctions

        Public Function GetDataTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Dim dt As New DataTable
            Using con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("CAS").ConnectionString)
                Using cmd As New NpgsqlCommand(sql, con)
                    For i As Integer = 0 To values.Length - 1
                        cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
                    Next
                    Using da As New NpgsqlDataAdapter(cmd)
                        da.Fill(dt)
                    End Using
                End Using
            End Using
            Return dt
        End Function

    End Class

End Namespace
