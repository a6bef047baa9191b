Partial Class setcariilkinqaliq
End Class
