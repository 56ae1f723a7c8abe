' Manages laboratory jobs and keeps the laboratory's current account in step with them. Saving and
' editing first require a laboratory, patient, currency, dentist and non-blank description. Saving
' a job posts its cost as a movement on the laboratory account and links the two through
' MovimientoCuentaTrabajo; marking it paid can post a second linked movement. Editing can rewrite
' the amount and currency of linked movements, and deleting removes them before the job.
' MarcarComoPago and MarcarComoFinalizado persist their flag through ModificarTrabajo with
' validacion False, so movements stay untouched there.
Imports Dominio

Public Class AdmTrabajo

    Public Function GuardarTrabajo(ByVal unTrabajo As Dominio.Trabajo) As Boolean

        If unTrabajo Is Nothing Then Throw New Exception("Seleccione un Trabajo.")
        If unTrabajo.PLaboratorio Is Nothing Then Throw New Exception("Seleccione un laboratorio.")
        If unTrabajo.PPaciente Is Nothing Then Throw New Exception("Seleccione un paciente.")
        If unTrabajo.PMoneda Is Nothing Then Throw New Exception("Seleccione una moneda.")
        If unTrabajo.POdontologo Is Nothing Then Throw New Exception("Seleccione un odontologo.")
        If unTrabajo.PDescripcion.Trim() = String.Empty Then Throw New Exception("Falta descripcion.")

        ' The job is saved before its movement and link are created; nothing here undoes that save
        ' if a later step throws.
        unTrabajo.Guardar()

        Dim unaCuenta As CuentaCorrienteLaboratorio = Fachada.instancia.CargarCuentaCorrienteXLaboratorio(unTrabajo.PLaboratorio)
        ' The cost goes in the last amount position with zero in the other, the opposite placement
        ' to the payment movement built in MarcarComoPago.
        Dim unMovimientoLaboratorio As New MovimientoLaboratorio(unaCuenta, unTrabajo.PMoneda, unTrabajo.PDescripcion, unTrabajo.PFecha, Decimal.Zero, unTrabajo.PCosto)
        Fachada.instancia.AgregarMovimientoACuentaCorrienteLaboratorio(unaCuenta, unMovimientoLaboratorio, unTrabajo.POdontologo)
        'crear el movimiento cuenta trabajo
        Dim unMovimientoCuentaTrabajo As New MovimientoCuentaTrabajo(unMovimientoLaboratorio, unTrabajo)
        unMovimientoCuentaTrabajo.Guardar()

        Return True

    End Function

    Public Function ModificarTrabajo(ByVal unTrabajo As Dominio.Trabajo, ByVal validacion As Boolean) As Boolean
        If unTrabajo Is Nothing Then Throw New Exception("Seleccione un Trabajo.")
        If unTrabajo.PLaboratorio Is Nothing Then Throw New Exception("Seleccione un laboratorio.")
        If unTrabajo.PPaciente Is Nothing Then Throw New Exception("Seleccione un paciente.")
        If unTrabajo.PMoneda Is Nothing Then Throw New Exception("Seleccione una moneda.")
        If unTrabajo.POdontologo Is Nothing Then Throw New Exception("Seleccione un odontologo.")
        If unTrabajo.PDescripcion.Trim() = String.Empty Then Throw New Exception("Falta descripcion.")

        ' With validacion True, every linked movement gets the new cost and currency; its other
        ' fields stay as stored.
        If validacion Then
            Dim unadmMovimientoLaboratorio As New AdmMovimientoLaboratorio
            Dim unAdmCuentaCorrienteLab As New AdmCuentaCorrienteLaboratorio
            Dim unaCuentaCorrienteLab As CuentaCorrienteLaboratorio = unAdmCuentaCorrienteLab.CargarCuentaCorrienteXLaboratorio(unTrabajo.PLaboratorio)
            Dim listaMovimientosLab As ArrayList = unadmMovimientoLaboratorio.BuscarMovimientoXTrabajo(unTrabajo)
            For Each movimiento In listaMovimientosLab
                If movimiento IsNot Nothing Then
                    ' The cost goes to whichever side already holds a positive amount, and a
                    ' movement with both sides zero gets it on PHaber. Example: PDebe 500, PHaber
                    ' 0 and a new cost of 650 give PDebe 650.
                    If movimiento.PDebe > 0 Then
                        movimiento.PDebe = unTrabajo.PCosto
                    ElseIf movimiento.PHaber > 0 Then
                        movimiento.PHaber = unTrabajo.PCosto
                    ElseIf movimiento.PHaber = 0 Then
                        movimiento.PHaber = unTrabajo.PCosto
                    End If
                    movimiento.PUnaMoneda = unTrabajo.PMoneda
                    ' validacion is True inside this block, so True is always what is passed on.
                    unAdmCuentaCorrienteLab.ModificarMovimientoACuentaCorriente(unaCuentaCorrienteLab, movimiento, unTrabajo.POdontologo, validacion)
                End If
            Next
        End If
        Return unTrabajo.Modificar()

    End Function

    Public Function EliminarTrabajo(ByVal unTrabajo As Dominio.Trabajo) As Boolean

        If unTrabajo Is Nothing Then Throw New Exception("Seleccione un Trabajo.")
        ' The movements linked to the job (its charge, and its payment once paid) go with it.
        Dim unAdmMovimientoLaboratorio As New AdmMovimientoLaboratorio
        Dim listaMovimientosLab As ArrayList = unAdmMovimientoLaboratorio.BuscarMovimientoXTrabajo(unTrabajo)
        Dim unAdmCuentaCorrienteLab As New AdmCuentaCorrienteLaboratorio
        Dim unaCuentaCorrienteLab As CuentaCorrienteLaboratorio = unAdmCuentaCorrienteLab.CargarCuentaCorrienteXLaboratorio(unTrabajo.PLaboratorio)
        ' Movements are removed one by one through the account service before the job itself;
        ' Nothing entries in the list are skipped.
        For Each movimiento In listaMovimientosLab
            If movimiento IsNot Nothing Then
                unAdmCuentaCorrienteLab.EliminarMovimientoACuentaCorriente(unaCuentaCorrienteLab, movimiento, unTrabajo.POdontologo, True)
            End If
        Next
        Return unTrabajo.Eliminar()

    End Function

    Public Function CargarTrabajos() As ArrayList
        Dim unTrabajo As New Dominio.Trabajo
        Return unTrabajo.CargarTrabajos()
    End Function

    Public Function CargarTrabajosXPaciente(ByVal unPaciente As Paciente) As ArrayList
        Dim unTrabajo As New Dominio.Trabajo
        Return unTrabajo.CargarTrabajosXPaciente(unPaciente)
    End Function

    Public Function MarcarComoPago(ByVal unTrabajo As Dominio.Trabajo, ByVal agregarACuenta As Boolean) As Boolean

        If unTrabajo Is Nothing Then Throw New Exception("Seleccione un Trabajo.")
        ' Rejecting an already paid job keeps a second payment movement from being posted.
        If unTrabajo.PPago Then Throw New Exception("El trabajo ya fue pagado.")
        ' Only when agregarACuenta is True is a payment movement posted and linked; otherwise only
        ' the paid flag changes.
        If agregarACuenta Then
            Dim unAdmCuentaLaboratorio As New AdmCuentaCorrienteLaboratorio
            Dim laCuentaCorrienteLaboratorio As CuentaCorrienteLaboratorio
            laCuentaCorrienteLaboratorio = unAdmCuentaLaboratorio.CargarCuentaCorrienteXLaboratorio(unTrabajo.PLaboratorio)


            Dim unMovimientoLab As New Dominio.MovimientoLaboratorio(laCuentaCorrienteLaboratorio, unTrabajo.PMoneda, unTrabajo.PDescripcion, unTrabajo.PFecha, unTrabajo.PCosto, Decimal.Zero)
            unAdmCuentaLaboratorio.AgregarMovimientoACuentaCorrienteLaboratorio(laCuentaCorrienteLaboratorio, unMovimientoLab, unTrabajo.POdontologo)

            Dim Movimiento As New Dominio.MovimientoCuentaTrabajo(unMovimientoLab, unTrabajo)
            Dim admmovimiento As New AdmMovimientoCuentaTrabajo
            admmovimiento.GuardarMovimientoCuentaTrabajo(Movimiento)
        End If
        ' The flag is set on the object and then persisted by ModificarTrabajo, which also re-runs
        ' the validations; False keeps the movement amounts unchanged.
        unTrabajo.PPago = True
        Return ModificarTrabajo(unTrabajo, False)

    End Function

    Public Function MarcarComoFinalizado(ByVal unTrabajo As Dominio.Trabajo) As Boolean

        If unTrabajo Is Nothing Then Throw New Exception("Seleccione un Trabajo.")
        ' Finishing twice is refused; the state change is persisted the same way as the paid flag.
        If unTrabajo.PEstado = Dominio.Trabajo.FINALIZADO Then Throw New Exception("El trabajo ya fue Finalizado.")
        unTrabajo.PEstado = Dominio.Trabajo.FINALIZADO
        Return ModificarTrabajo(unTrabajo, False)

    End Function

    Public Function BuscarTrabajoXCajaMovimiento(ByVal unaCajaMovimiento As Dominio.CajaMovimiento) As Dominio.Trabajo

        Dim unTrabajo As New Dominio.Trabajo
        Return unTrabajo.BuscartrabajoXCajaMovimiento(unaCajaMovimiento)

    End Function

End Class
