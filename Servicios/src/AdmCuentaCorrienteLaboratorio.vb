Imports Dominio
''' <summary>
''' Laboratory account service, mirroring the patient one with the sides swapped: a debit (debe) is
''' money paid out, booked as EGRESO in the dentist's open box.
''' </summary>
Public Class AdmCuentaCorrienteLaboratorio

    'Carga la cuenta Corriente de Laboratorio
    Public Function CargarCuentaCorrienteXLaboratorio(ByVal unLaboratorio As Laboratorio) As CuentaCorrienteLaboratorio
        Dim cue As New CuentaCorrienteLaboratorio
        Return cue.CargarCuentaCorrienteXLaboratorio(unLaboratorio)
    End Function

    'Agrega un movimiento en una cuenta corriete de Laboratorio
    Public Function AgregarMovimientoACuentaCorrienteLaboratorio(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal unMovimiento As MovimientoLaboratorio, ByVal unOdontologo As Odontologo) As Boolean
        If unaCuenta Is Nothing Then
            Throw New Exception("La cuenta corriente es incorrecta.")
        End If
        If unMovimiento Is Nothing Then
            Throw New Exception("El MovimientoLaboratorio es incorrecto.")
        End If
        If unMovimiento.PDescripcion = "" Then
            Throw New Exception("Ingrese una descripcion.")
        End If
        'controlo si debe afectar una caja, en el caso de que el movimiento tenga debe
        If unMovimiento.PDebe > 0 Then
            'Controlo si hay una caja abierta
            Dim aCaj As New AdmCaja
            ' Without an open box this throws before anything is written.
            Dim caja As Caja = aCaj.CargarUltimaCajaAbierta(unOdontologo)
            If caja Is Nothing Then
                Throw New Exception("Debe abrir una caja para realizar un Debito.")
            End If
            ' Lab payments carry no specialty of their own, so they are always filed under
            ' specialty 1, "General".
            Dim cajMov As New CajaMovimiento(unMovimiento.PDescripcion, unMovimiento.PFecha, unMovimiento.PDebe, CajaMovimiento.EGRESO, caja, unMovimiento.PUnaMoneda, New Especialidad(1, "General"))
            aCaj.AgregarMovimientoACaja(caja, cajMov)
            'agrego el movimiento a la cuenta
            unaCuenta.AgregarMovimiento(unMovimiento)
            'agrego el movimiento que relaciona la caja con la cuenta
            Dim infoMov As New MovimientoCajaCuentaLaboratorio(cajMov, unMovimiento)
            Dim amcc As New AdmMovimientoCajaCuentaLaboratorio
            ' Order: box entry, then account entry, then the link used later by modify and delete.
            ' The result returned comes from saving the link.
            Return amcc.GuardarMovimientoCajaCuenta(infoMov)
        End If
        Return unaCuenta.AgregarMovimiento(unMovimiento)
    End Function

    'Modifica un movimiento en una cuenta de Laboratorio
    Public Function ModificarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal unMovimiento As MovimientoLaboratorio, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean
        If unaCuenta Is Nothing Then
            Throw New Exception("La cuenta corriente es incorrecta.")
        End If
        If unMovimiento Is Nothing Then
            Throw New Exception("El MovimientoLaboratorio es incorrecto.")
        End If
        If unMovimiento.PDescripcion = "" Then
            Throw New Exception("Ingrese una descripcion.")
        End If

        ' With verificacion False the box is left alone and only the account entry changes.
        If verificacion Then
            'Buscar el movimiento en la caja
            Dim acm As New AdmCajaMovimiento
            Dim cajMov As CajaMovimiento = acm.BuscarCajaMovimientoXMovimiento(unMovimiento)
            If Not cajMov Is Nothing Then
                'si lo encontro entonces lo busco en el array de cajas para modificar
                Dim adc As New AdmCaja
                ' If the box record is not found, only the account changes.
                Dim caja As Caja = adc.CargarCajaXId(cajMov.PUnaCaja.PIdCaja)
                If Not caja Is Nothing Then
                    'cargo los datos de caja
                    caja.PCajaMovimientos = acm.CargarCajaMovimientosXCaja(caja)
                    'si la caja esta cerrada no se puede eliminar el movimiento
                    If caja.PEstado = Caja.CERRADA Then
                        ' A closed box blocks the edit before anything is written.
                        Throw New Exception("No se puede modificar el MovimientoLaboratorio,la caja se encuentra cerrada.")
                    End If

                    'Controlo como crear el nuevo objeto caja movimeinto dependiendo del debe o haber del movimiento
                    If unMovimiento.PHaber > 0 Then
                        'Si tiene valores al haber se quita el movimiento de la caja
                        adc.EliminarMovimientoACaja(caja, cajMov, unOdontologo, False)
                    Else
                        'Modifica el movimientoA caja con el valor al debe
                        Dim cajMovM As New CajaMovimiento(unMovimiento.PDescripcion, unMovimiento.PFecha, unMovimiento.PDebe, CajaMovimiento.EGRESO, cajMov.PUnaCaja, unMovimiento.PUnaMoneda, New Especialidad(1, "General"))
                        ' Reusing the old id replaces the box entry in place.
                        cajMovM.PIdCajaMovimiento = cajMov.PIdCajaMovimiento
                        adc.ModificarMovimientoACaja(caja, cajMovM, unOdontologo, False)
                    End If


                End If

            Else
                'Si no existe el movimientoCaja debe controlar si hubo un debe en el movimiento, para crar el CajaMovimiento y add en la cuenta
                If unMovimiento.PDebe > 0 Then
                    'Controlo si hay una caja abierta
                    Dim aCaj As New AdmCaja
                    ' With no linked box entry yet, a new debit is booked in the open box.
                    Dim caja As Caja = aCaj.CargarUltimaCajaAbierta(unOdontologo)
                    If caja Is Nothing Then
                        Throw New Exception("Debe abrir una caja para realizar un crédito.")
                    End If
                    cajMov = New CajaMovimiento(unMovimiento.PDescripcion, unMovimiento.PFecha, unMovimiento.PDebe, CajaMovimiento.EGRESO, caja, unMovimiento.PUnaMoneda, New Especialidad(1, "General"))
                    aCaj.AgregarMovimientoACaja(caja, cajMov)
                    'agrego el movimiento que relaciona la caja con la cuenta
                    Dim infoMov As New MovimientoCajaCuentaLaboratorio(cajMov, unMovimiento)
                    Dim amcc As New AdmMovimientoCajaCuentaLaboratorio
                    amcc.GuardarMovimientoCajaCuenta(infoMov)
                End If
            End If
        End If
        ' The account change comes last, so any box error thrown above leaves the account as it
        ' was.
        Return unaCuenta.ModificarMovimiento(unMovimiento)
    End Function

    'Elimina un movimiento en una cuenta corriente de Laboratorio
    Public Function EliminarMovimientoACuentaCorriente(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal unMovimiento As MovimientoLaboratorio, ByVal unOdontologo As Odontologo, ByVal verificacion As Boolean) As Boolean

        If unaCuenta Is Nothing Then
            Throw New Exception("La cuenta corriente es incorrecta.")
        End If
        If unMovimiento Is Nothing Then
            Throw New Exception("El MovimientoLaboratorio es incorrecto.")
        End If
        ' The box entry is removed before the account entry, and a closed box aborts both.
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
                        Throw New Exception("No se puede eliminar el MovimientoLaboratorio,la caja se encuentra cerrada.")
                    End If
                    adc.EliminarMovimientoACaja(caja, cajMov, unOdontologo, False)
                End If

            End If
        End If
        Return unaCuenta.EliminarMovimiento(unMovimiento)
    End Function

    Public Function CargarMovimientoXIdEnCuentaCorriente(ByVal unaCuenta As CuentaCorrienteLaboratorio, ByVal idMovimiento As Integer) As MovimientoLaboratorio
        Return unaCuenta.CargarMovimientoXIdEnCuentaCorriente(idMovimiento)
    End Function

    'Vacia la cuenta corriente de todos los movimientos
    Public Function VaciarCuenta(ByVal unaCuenta As CuentaCorrienteLaboratorio) As Boolean
        If unaCuenta Is Nothing Then
            Throw New Exception("La cuenta corriente es incorrecta.")
        End If
        Return unaCuenta.VaciarCuenta()
    End Function

    ''' <summary>
    ''' Same report as AdmCuentaCorriente.CargarInformeCuentaCorrienteXIdLaboratorios.
    ''' </summary>
    Public Function CargarInformeCuentaCorrienteXLaboratorio(ByVal idLaboratorio As Integer) As DataSet
        Dim unaCuenta As New CuentaCorrienteLaboratorio()
        Return unaCuenta.CargarInformeCuentaCorrienteXLaboratorio(idLaboratorio)

    End Function

End Class
