''' <summary>
''' Cartel de espera que IULogin muestra en su propio hilo mientras corre la inicialización. No
''' pide nada al usuario: lo cierra el llamador al terminar el hilo.
''' </summary>
Public Class IUCargaInicial

End Class
