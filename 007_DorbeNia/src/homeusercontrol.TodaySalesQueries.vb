Partial Class homeusercontrol
    ''' <summary>
    ''' The last snapshot the today panel loaded; the profit tile reads it after the sales figures.
    ''' </summary>
    Private _lastSnap As DashboardSnapshot

    ''' <summary>
    ''' The sales totals of dbo.pQaime_satis_hesabat for one window (net of returns: total, cash,
    ''' card and bonus). Runs on the thread pool.
    ''' </summary>
    Private Function TodaySalesLoadInfoFastReport(dateFrom As Date, dateTo As Date) As QaimeSatisHesabatModel
        Return If(_svc.GetQaimeSatisHesabat(dateFrom, dateTo), New QaimeSatisHesabatModel())
    End Function

    ''' <summary>
    ''' The number of sale documents with a customer in the window.
    ''' </summary>
    Private Function TodayLoadCustumerInfoFastReport(dateFrom As Date, dateTo As Date) As Integer
        Return _svc.GetTodayCustomerCount(dateFrom, dateTo)
    End Function
End Class
