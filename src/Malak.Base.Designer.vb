Partial Class Malak
End Class
