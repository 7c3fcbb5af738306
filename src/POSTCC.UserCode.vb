Partial Class POSTCC
End Class
