Partial Class settarixce
End Class
