Imports Dominio
''' <summary>
''' Patient account service. Any credit (haber) must also appear as income in the dentist's open
''' cash box, linked back to the account movement.
''' </summary>
Public Class AdmCuentaCorriente
    'Carga la cuenta corriente de un paciente(y todos los movimientos din cargar. Indicados en la propiedad Movimientos)
    Public Function CargarCuentaCorrienteXPaciente(ByVal unPaciente As Paciente) As CuentaCorriente
        Dim cue As New CuentaCorriente
        Return cue.CargarCuentaCorrienteXPaciente(unPaciente)
    End Function

    'Agrega un movimiento en una CuentaCorriente
    Public Function AgregarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorriente, ByVal unMovimiento As Movimiento, ByVal unOdontologo As Odontologo) As Boolean
        If unaCuenta Is Nothing Then
            Throw New Exception("La cuenta corriente es incorrecta.")
        End If
        If unMovimiento Is Nothing Then
            Throw New Exception("El movimiento es incorrecto.")
        End If
        If unMovimiento.PDescripcion = "" Then
            Throw New Exception("Ingrese una descripcion.")
        End If
        If unMovimiento.PUnaEspecialidad Is Nothing Then
            Throw New Exception("Ingrese una especialidad.")
        End If
        'controlo si debe afectar una caja, en el caso de que el movimiento tenga haber
        If unMovimiento.PHaber > 0 Then
            'Controlo si hay una caja abierta
            Dim aCaj As New AdmCaja
            ' Without an open box this throws before anything is written, so the account never
            ' gets a credit the box lacks.
            Dim caja As Caja = aCaj.CargarUltimaCajaAbierta(unOdontologo)
            If caja Is Nothing Then
                Throw New Exception("Debe abrir una caja para realizar un crédito.")
            End If
            ' The box entry text is the patient plus the description, for example "<patient> -
            ' Consulta". The amount is the credit, booked as INGRESO.
            Dim cajMov As New CajaMovimiento(unMovimiento.PUnaCuenta.PUnPacienteo.ToString & " - " & unMovimiento.PDescripcion, unMovimiento.PFecha, unMovimiento.PHaber, CajaMovimiento.INGRESO, caja, unMovimiento.PUnaMoneda, unMovimiento.PUnaEspecialidad)
            aCaj.AgregarMovimientoACaja(caja, cajMov)
            'hago que en movimiento sea un crédito para la cuenta
            unaCuenta.AgregarMovimiento(unMovimiento)
            'agrego el movimiento que representa la consulta
            Dim infoMov As New MovimientoCajaCuenta(cajMov, unMovimiento)
            Dim amcc As New AdmMovimientoCajaCuenta
            ' Order: box entry, then account entry, then the link that lets modify and delete find
            ' the box entry later. The result returned comes from saving the link.
            Return amcc.GuardarMovimientoCajaCuenta(infoMov)
        End If
        Return unaCuenta.AgregarMovimiento(unMovimiento)
    End Function

    'Modifica un movimientoCC
    Public Function ModificarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorriente, ByVal unMovimiento As Movimiento, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        If unaCuenta Is Nothing Then
            Throw New Exception("La cuenta corriente es incorrecta.")
        End If
        If unMovimiento Is Nothing Then
            Throw New Exception("El movimiento es incorrecto.")
        End If
        If unMovimiento.PDescripcion = "" Then
            Throw New Exception("Ingrese una descripcion.")
        End If
        If unMovimiento.PUnaEspecialidad Is Nothing Then
            Throw New Exception("Ingrese una especialidad.")
        End If

        ' With verificacion False the cash box is left alone and only the account entry changes.
        If verificacion Then
            'Buscar el movimiento en la caja
            Dim acm As New AdmCajaMovimiento
            Dim cajMov As CajaMovimiento = acm.BuscarCajaMovimientoXMovimiento(unMovimiento)
            If Not cajMov Is Nothing Then
                'si lo encontro entonces lo busco en el array de cajas para modificar
                Dim adc As New AdmCaja
                ' The box is reloaded by id and its movements are loaded so its state is current.
                ' If no box is found, only the account changes.
                Dim caja As Caja = adc.CargarCajaXId(cajMov.PUnaCaja.PIdCaja)
                If Not caja Is Nothing Then
                    'cargo los datos de caja
                    caja.PCajaMovimientos = acm.CargarCajaMovimientosXCaja(caja)
                    'si la caja esta cerrada no se puede eliminar el movimiento
                    If caja.PEstado = Caja.CERRADA Then
                        ' A closed box blocks the edit before anything is written.
                        Throw New Exception("No se puede modificar el movimiento,la caja se encuentra cerrada.")
                    End If

                    'Controlo como crear el nuevo objeto caja movimeinto dependiendo del debe o haber del movimiento
                    If unMovimiento.PDebe > 0 Then
                        'Si tiene valores al debe vuelve a la caja lo que se paso al paciente
                        adc.EliminarMovimientoACaja(caja, cajMov, unOdontologo, False)
                    Else
                        'Modifica el movimiento a caja con el valor al haber
                        Dim cajMovM As New CajaMovimiento(unaCuenta.PUnPacienteo.ToString & " - " & unMovimiento.PDescripcion, unMovimiento.PFecha, unMovimiento.PHaber, CajaMovimiento.INGRESO, cajMov.PUnaCaja, unMovimiento.PUnaMoneda, unMovimiento.PUnaEspecialidad)
                        ' Keeping the old id makes this replace the existing box entry instead of
                        ' adding one.
                        cajMovM.PIdCajaMovimiento = cajMov.PIdCajaMovimiento
                        adc.ModificarMovimientoACaja(caja, cajMovM, unOdontologo, False)
                    End If

                End If

            Else
                'Si no existe el movimientoCaja debe controlar si hubo un haber en el movimiento, para crar el CajaMovimiento y add en la cuenta
                If unMovimiento.PHaber > 0 Then
                    'Controlo si hay una caja abierta
                    Dim aCaj As New AdmCaja
                    ' With no linked box entry yet, a new credit is booked in the open box just as
                    ' in AgregarMovimientoACuentaCorriente.
                    Dim caja As Caja = aCaj.CargarUltimaCajaAbierta(unOdontologo)
                    If caja Is Nothing Then
                        Throw New Exception("Debe abrir una caja para realizar un crédito.")
                    End If
                    cajMov = New CajaMovimiento(unaCuenta.PUnPacienteo.ToString & " - " & unMovimiento.PDescripcion, unMovimiento.PFecha, unMovimiento.PHaber, CajaMovimiento.INGRESO, caja, unMovimiento.PUnaMoneda, unMovimiento.PUnaEspecialidad)
                    aCaj.AgregarMovimientoACaja(caja, cajMov)
                    'agrego el movimiento que representa la consulta
                    Dim infoMov As New MovimientoCajaCuenta(cajMov, unMovimiento)
                    Dim amcc As New AdmMovimientoCajaCuenta
                    amcc.GuardarMovimientoCajaCuenta(infoMov)
                End If
            End If
        End If

        ' The account change comes last, so any box error thrown above leaves the account
        ' untouched.
        Return unaCuenta.ModificarMovimiento(unMovimiento)
    End Function

    ''' <summary>
    ''' Deletes an account movement. With verificacion True its linked box entry is removed first,
    ''' and a closed box aborts both.
    ''' </summary>
    Public Function EliminarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorriente, ByVal unMovimiento As Movimiento, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean

        If unaCuenta Is Nothing Then
            Throw New Exception("La cuenta corriente es incorrecta.")
        End If
        If unMovimiento Is Nothing Then
            Throw New Exception("El movimiento es incorrecto.")
        End If

        If verificacion Then

            'Buscar el movimiento en la caja
            Dim acm As New AdmCajaMovimiento
            Dim cajMov As CajaMovimiento = acm.BuscarCajaMovimientoXMovimiento(unMovimiento)
            If Not cajMov Is Nothing Then
                'si lo encontro entonces lo busco en el array de cajas para modificar
                Dim adc As New AdmCaja
                Dim caja As Caja = adc.CargarCajaXId(cajMov.PUnaCaja.PIdCaja)
                If Not caja Is Nothing Then
                    'cargo los datos de la caja
                    caja.PCajaMovimientos = acm.CargarCajaMovimientosXCaja(caja)
                    'si la caja esta cerrada no se puede eliminar el movimiento
                    If caja.PEstado = Caja.CERRADA Then
                        Throw New Exception("No se puede eliminar el movimiento,la caja se encuentra cerrada.")
                    End If
                    adc.EliminarMovimientoACaja(caja, cajMov, unOdontologo, False)
                End If

            End If

        End If

        Return unaCuenta.EliminarMovimiento(unMovimiento)
    End Function

    Public Function CargarMovimientoXIdEnCuentaCorriente(ByVal unaCuenta As CuentaCorriente, ByVal idMovimiento As Integer) As Movimiento
        Return unaCuenta.CargarMovimientoXIdEnCuentaCorriente(idMovimiento)
    End Function

    'Vacia la cuenta corriente de todos los movimientos
    Public Function VaciarCuenta(ByVal unaCuenta As CuentaCorriente) As Boolean
        If unaCuenta Is Nothing Then
            Throw New Exception("La cuenta corriente es incorrecta.")
        End If
        Return unaCuenta.VaciarCuenta()
    End Function

    ''' <summary>
    ''' Report data for one patient's account, looked up by id alone.
    ''' </summary>
    Public Function CargarInformeCuentaCorrienteXPaciente(ByVal idPaciente As Integer) As DataSet
        Dim unaCuenta As New CuentaCorriente()
        Return unaCuenta.CargarInformeCuentaCorrienteXPaciente(idPaciente)

    End Function

    ''' <summary>
    ''' Same report as AdmCuentaCorrienteLaboratorio.CargarInformeCuentaCorrienteXLaboratorio.
    ''' </summary>
    Public Function CargarInformeCuentaCorrienteXIdLaboratorios(ByVal idLaboratorio As Integer) As DataSet
        Dim unaCuenta As New CuentaCorrienteLaboratorio()
        Return unaCuenta.CargarInformeCuentaCorrienteXLaboratorio(idLaboratorio)

    End Function
End Class
