Partial Class DSCita
    Partial Class CitasDataTable

    End Class

End Class
