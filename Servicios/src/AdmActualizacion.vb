Imports Dominio
''' <summary>
''' Updates applied on this PC (clinic database) and the updates, clients and date published in the
''' central database. Each query builds a fresh domain object only to reach its loader.
''' </summary>
Public Class AdmActualizacion

    Public Function CargarActualizacion() As ArrayList
        Dim unaActualizacion As New Actualizacion
        Return unaActualizacion.CargarActualizacion()
    End Function

    ''' <summary>
    ''' The last update recorded for this PC, or Nothing.
    ''' </summary>
    Public Function CargarUltimaActualizacion(ByVal IdPC As String) As Actualizacion
        Dim unaActualizacion As New Actualizacion
        Return unaActualizacion.CargarUltimaActualizacion(IdPC)
    End Function

    ''' <summary>
    ''' The last update recorded on any PC, or Nothing.
    ''' </summary>
    Public Function CargarUltimaActualizacion() As Actualizacion
        Dim unaActualizacion As New Actualizacion
        Return unaActualizacion.CargarUltimaActualizacion()
    End Function

    Public Function agregarActualizacion(ByVal unaActualizacion As Actualizacion) As Boolean
        Return unaActualizacion.Guardar()
    End Function

    Public Function modificarActualizacion(ByVal unaActualizacion As Actualizacion) As Boolean
        Return unaActualizacion.Modificar()
    End Function

    Public Function eliminarActualizacion(ByVal unaActualizacion As Actualizacion) As Boolean
        Return unaActualizacion.Eliminar()
    End Function

    ''' <summary>
    ''' The program's updates still to apply on this PC.
    ''' </summary>
    Public Function UltimasActualizacionWEB(ByVal p As Programa, ByVal c As ClientePelravel, ByVal IdPC As String) As ArrayList
        Dim unaActualizacion As New Actualizacion
        Return unaActualizacion.UltimasActualizacionWEB(p, c, IdPC)
    End Function

    Public Function CargarClientesPelravel(ByVal nro As String) As ClientePelravel
        Dim unaActualizacion As New Actualizacion
        Return unaActualizacion.CargarClientesPelravel(nro)
    End Function

    ''' <summary>
    ''' The client with this mail in the central database, or Nothing.
    ''' </summary>
    Public Function BuscarClienteXMail(ByVal mail As String) As ClientePelravel
        Dim unCliente As New ClientePelravel
        Return unCliente.BuscarClienteXMail(mail)
    End Function

    ''' <summary>
    ''' The date kept in the central database; DateTime.MinValue when it can't be read.
    ''' </summary>
    Public Function CargarFechaActual() As Date
        Dim unaActualizacion As New Actualizacion
        Return unaActualizacion.CargarFechaActual()
    End Function

End Class
