Option Explicit On
Option Strict Off

Partial Class DSInformeAsistenciaXPaciente
    Partial Class CitasDataTable

    End Class

End Class
