Partial Class setperakendeodeme
    Partial Public Class hereketlerDataTable

    End Class

    Partial Public Class hereketlerRow

    End Class


End Class
