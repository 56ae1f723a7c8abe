''' <summary>
''' Forwards reminder queries by date, including a text-message report returned as a DataSet, and
''' reminder saves to Dominio.Recordatorio, adding no checks of its own.
''' </summary>
Public Class AdmRecordatorio

  Public Function CargarRecordatoriosSMSXFecha(ByVal fecha As Date) As ArrayList
    Dim unRecordatorio As New Dominio.Recordatorio
    Return unRecordatorio.CargarRecordatoriosSMSXFecha(fecha)
  End Function


  Public Function GuardarRecordatorio(ByVal unRecordatorio As Dominio.Recordatorio) As Boolean
    ' Returns Guardar's result directly; a Nothing argument is not checked here.
    Return unRecordatorio.Guardar()
  End Function
  Public Function CargarRecordatoriosErrorSMSXFecha(ByVal fecha As Date) As ArrayList
    Dim unRecordatorio As New Dominio.Recordatorio
    Return unRecordatorio.CargarRecordatoriosErrorSMSXFecha(fecha)
  End Function


  Public Function CargarInformeMensajeDeTexto(ByVal fecha As Date) As DataSet
    Dim unRecordatorio As New Dominio.Recordatorio
    Return unRecordatorio.CargarInformeMensajeDeTexto(fecha)
  End Function

End Class
