Partial Class salpro
End Class
