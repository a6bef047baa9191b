Partial Class setayar
    Partial Class sirketDataTable

    End Class

End Class
