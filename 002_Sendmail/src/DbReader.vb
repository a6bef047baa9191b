Imports System.Data.SqlClient

''' <summary>
''' Reads report tables from the database named in the suite's connection file (read through
''' DbConnectionStore, as the other programs read it). Each call opens its own connection, and an
''' error reaches the caller, whose report section shows it or stops the mail.
''' </summary>
Public Class DbReader

    Public Function GetTable(ByVal sql As String, Optional ByVal prms As SqlParameter() = Nothing) As DataTable
        Return Fill(sql, CommandType.Text, prms)
    End Function

    Public Function GetTableSP(ByVal procedureName As String, Optional ByVal prms As SqlParameter() = Nothing) As DataTable
        Return Fill(procedureName, CommandType.StoredProcedure, prms)
    End Function

    Private Function Fill(ByVal commandText As String, ByVal type As CommandType, ByVal prms As SqlParameter()) As DataTable
        Dim dt As New DataTable()
        Using con As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using cmd As New SqlCommand(commandText, con)
                cmd.CommandType = type
                If prms IsNot Nothing Then cmd.Parameters.AddRange(prms)
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                cmd.Parameters.Clear()
            End Using
        End Using
        Return dt
    End Function

End Class
