Partial Class setservis
End Class
