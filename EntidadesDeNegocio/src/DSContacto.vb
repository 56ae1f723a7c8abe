Partial Class DSContacto
End Class
