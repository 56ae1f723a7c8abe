Partial Class DSInformeMensajeDeTexto
End Class
