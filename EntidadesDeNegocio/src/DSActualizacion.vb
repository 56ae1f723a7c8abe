Partial Class DSActualizacion
End Class
