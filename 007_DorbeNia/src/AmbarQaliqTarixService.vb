''' <summary>
''' Reports each product's stock balance as of a chosen day, with its group, category, unit and
''' supplier details. The shared method drops the time from the date and rejects days after today.
''' It then runs one grouped query whose movement sums stop at the following midnight, and loads the
''' rows into a typed report table. The private constructor leaves the class usable only through
''' that method.
''' </summary>
Friend NotInheritable Class AmbarQaliqTarixService
    Private Sub New()
    End Sub

    ''' <summary>
    ''' The movement date filter sits in the join rather than in WHERE, so products with no
    ''' qualifying movements still appear, and COALESCE turns their empty sums into a balance of 0.
    ''' Movements with a null tarix1 are always counted.
    ''' </summary>
    Private Const BalanceSql As String =
        "SELECT " &
        "m.id, " &
        "m.mehsul, " &
        "COALESCE(SUM(h.giren), 0) - COALESCE(SUM(h.cixan), 0) AS qaliq, " &
        "m.idqrub, " &
        "m.idkateqoriya, " &
        "m.kod, " &
        "m.barkod, " &
        "m.ref, " &
        "m.aqiymet, " &
        "m.sqiymet, " &
        "m.plu, " &
        "m.edv, " &
        "m.marka, " &
        "m.model, " &
        "m.idolcu, " &
        "mo.olcu, " &
        "k.kateqoriyad, " &
        "q.qrubad, " &
        "m.idtedaukcu, " &
        "c.cariad, " &
        "m.aktiv, " &
        "m.sqiymet2 " &
        "FROM dbo.mehsul AS m " &
        "LEFT JOIN dbo.cariler AS c ON m.idtedaukcu = c.id " &
        "LEFT JOIN dbo.mehsulolcu AS mo ON m.idolcu = mo.id " &
        "LEFT JOIN dbo.mehsulqrub AS q ON m.idqrub = q.id " &
        "LEFT JOIN dbo.mehsulkateqroiya AS k ON m.idkateqoriya = k.id " &
        "LEFT JOIN dbo.malhereket AS h ON m.id = h.idmal AND (h.tarix1 IS NULL OR h.tarix1 < @EndExclusive) " &
        "GROUP BY m.id, m.mehsul, m.idqrub, m.idkateqoriya, m.kod, m.barkod, m.ref, m.aqiymet, m.sqiymet, m.plu, m.edv, m.marka, m.model, m.idolcu, mo.olcu, k.kateqoriyad, q.qrubad, m.idtedaukcu, c.cariad, m.aktiv, m.sqiymet2;"

    Public Shared Function LoadBalance(reportDate As Date) As setsatis_raporlar.Anbarqaliq2DataTable
        Dim targetDate = reportDate.Date
        ' Only whole dates are compared, so any report for today passes.
        If targetDate > Date.Today Then
            Throw New ArgumentOutOfRangeException("reportDate", "Gələcək tarix üçün qalıq hesabatı göstərilə bilməz.")
        End If

        Dim table As New setsatis_raporlar.Anbarqaliq2DataTable()
        Using connection As New SqlClient.SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlClient.SqlCommand(BalanceSql, connection)
                command.CommandType = CommandType.Text
                command.CommandTimeout = 120
                ' The next midnight is the exclusive bound. For 5 March this is 6 March 00:00, so
                ' a movement at 23:59 on 5 March is counted.
                command.Parameters.Add("@EndExclusive", SqlDbType.DateTime).Value = targetDate.AddDays(1)

                Using adapter As New SqlClient.SqlDataAdapter(command)
                    adapter.Fill(table)
                End Using
            End Using
        End Using

        Return table
    End Function
End Class
