Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Only a shared loader; the private constructor prevents instances.
''' </summary>
Friend NotInheritable Class RetailReturnAuditService
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns a new table of rows whose tarix1 falls on any calendar day from startDate through
    ''' endDate inclusive; the time parts of both arguments are ignored.
    ''' </summary>
    Public Shared Function Load(startDate As Date, endDate As Date) As DataTable
        ' Compares only the dates, so a start later in the day than the end still passes when both
        ' are the same day.
        If startDate.Date > endDate.Date Then
            Throw New InvalidOperationException("İlk tarix son tarixdən böyük ola bilməz.")
        End If

        Dim result As New DataTable("PerakendeQaytarmalar")
        ' The connection is never opened explicitly: SqlDataAdapter.Fill opens a closed connection
        ' and closes it again when done.
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            ' Quantity falls back from giren to miqdar to 0, with NULLIF treating zero as missing.
            ' Price falls back from qiymet to endrimsonracixanqiymet to m.sqiymet to 0, and the
            ' amount multiplies the two fallbacks. For example, giren 0, miqdar 2 and qiymet 3.50
            ' give 2.000, 3.50 and 7.00. The INNER JOIN drops movements with no product row, while
            ' the LEFT JOINs keep rows lacking an invoice, till or user as empty strings. The
            ' upper bound "< DATEADD(day, 1, end)" includes every time on the end day.
            Using command As New SqlCommand("SELECT " &
                    "    CAST(mh.id AS bigint) AS HereketId, " &
                    "    CAST(ISNULL(mh.idqaime, 0) AS int) AS SenedId, " &
                    "    CAST(mh.tarix1 AS datetime) AS Tarix, " &
                    "    mh.saat AS Saat, " &
                    "    COALESCE(NULLIF(mh.nomre, N''), CONVERT(nvarchar(50), mh.idqaime), N'') AS SenedNo, " &
                    "    ISNULL(k.kassaad, N'') AS Kassa, " &
                    "    ISNULL(i.istifadeci, N'') AS Istifadeci, " &
                    "    ISNULL(m.mehsul, N'') AS Mehsul, " &
                    "    ISNULL(m.barkod, N'') AS Barkod, " &
                    "    CAST(COALESCE(NULLIF(mh.giren, 0), NULLIF(mh.miqdar, 0), 0) AS decimal(18,3)) AS QaytarilanMiqdar, " &
                    "    CAST(COALESCE(NULLIF(mh.qiymet, 0), NULLIF(mh.endrimsonracixanqiymet, 0), NULLIF(m.sqiymet, 0), 0) AS decimal(18,2)) AS Qiymet, " &
                    "    CAST(COALESCE(NULLIF(mh.giren, 0), NULLIF(mh.miqdar, 0), 0) * " &
                    "         COALESCE(NULLIF(mh.qiymet, 0), NULLIF(mh.endrimsonracixanqiymet, 0), NULLIF(m.sqiymet, 0), 0) AS decimal(18,2)) AS QaytarmaMeblegi, " &
                    "    ISNULL(mh.qeydler, N'') AS Qeyd " &
                    "FROM dbo.malhereket AS mh " &
                    "INNER JOIN dbo.mehsul AS m ON m.id = mh.idmal " &
                    "LEFT JOIN dbo.Qaimeler AS q ON q.id = mh.idqaime " &
                    "LEFT JOIN dbo.kassalar AS k ON k.id = q.idkassa " &
                    "LEFT JOIN dbo.istifadeciler AS i ON i.id = mh.idistifadeci " &
                    "WHERE mh.idqaimetipi = 6 " &
                    "  AND mh.tarix1 >= @BasTarix " &
                    "  AND mh.tarix1 < DATEADD(day, 1, @SonTarix) " &
                    "ORDER BY mh.tarix1 DESC, mh.saat DESC, mh.id DESC;", connection)
                Using adapter As New SqlDataAdapter(command)
                    ' Both parameters are typed Date, so only the day reaches the server, matching
                    ' the day-based bounds in the WHERE clause.
                    command.Parameters.Add("@BasTarix", SqlDbType.Date).Value = startDate.Date
                    command.Parameters.Add("@SonTarix", SqlDbType.Date).Value = endDate.Date
                    command.CommandTimeout = 60
                    adapter.Fill(result)
                End Using
            End Using
        End Using

        Return result
    End Function
End Class
