''' <summary>
''' Cartel de espera que IULogin muestra en su propio hilo mientras corre la inicialización. No
''' pide nada al usuario: lo cierra el llamador terminando ese hilo con Thread.Abort.
''' </summary>
Public Class IUCargaInicial

    ''' <summary>
    ''' Al terminar el hilo, el cartel se descarta: con Mono la ventana de un hilo abortado queda
    ''' en pantalla si nadie la destruye.
    ''' </summary>
    Public Shadows Function ShowDialog() As DialogResult
        Try
            Return MyBase.ShowDialog()
        Finally
            Me.Dispose()
        End Try
    End Function

End Class
