Imports Dominio
Imports Servicios

Public Class IUAgregarMovimientoLaboratorio

    Private UnLaboratorio As Laboratorio
    Private UnOdontolo As Odontologo
    Private listaMonedas As ArrayList = New ArrayList
    Public Sub New(ByVal unLab As Laboratorio, ByVal unOdonto As Odontologo, ByVal listaMonedas As ArrayList)


        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        'Paso por Parametros el Laboratorio al que se le va a agregar el movimiento
        UnLaboratorio = unLab
        UnOdontolo = unOdonto
        'Cargo la Lista de Monedas
        Me.listaMonedas = listaMonedas
        'Agrego los simbolos de las monedas al radio button
        setMonedas()

    End Sub

    Sub setMonedas()
        ' The list needs at least two Moneda, pesos at index 0 and dollars at index 1; a shorter
        ' list throws here, inside the constructor.
        Dim simboloPeso = CType(listaMonedas.Item(0), Moneda).PSimbolo
        Dim simboloDolar = CType(listaMonedas.Item(1), Moneda).PSimbolo
        optPesos.Text = simboloPeso
        optDolar.Text = simboloDolar
    End Sub

    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            Dim debe, haber As Decimal
            ' Nothing for a Decimal is zero, so the side not chosen is saved as zero.
            debe = Nothing
            haber = Nothing
            Dim idMoneda As New Moneda
            If optPesos.Checked Then
                'Pesos
                idMoneda.PIdMoneda = 1
            ElseIf optDolar.Checked Then
                'Dolares
                idMoneda.PIdMoneda = 2
            End If
            If optDebe.Checked Then
                'DEBE
                debe = txtImporte.Value.ToString("##,##0.00")
            ElseIf optHaber.Checked Then
                'HABER
                haber = txtImporte.Value.ToString("##,##0.00")
                ' Only a Haber entry is refused at zero.
                If haber = 0 Then
                    Throw New Exception("El monto no puede ser cero.")
                End If
            End If

            Dim cc As CuentaCorrienteLaboratorio = Fachada.instancia.CargarCuentaCorrienteXLaboratorio(UnLaboratorio)
            'Creo el movimiento
            Dim MovimientoLaboratorioNuevo As New MovimientoLaboratorio(cc, idMoneda, txtConcepto.Text, dtpFecha.Value.Date, debe, haber)
            'Agrego el movimiento a la Cuenta Corriente del laboratorio
            Fachada.instancia.AgregarMovimientoACuentaCorrienteLaboratorio(cc, MovimientoLaboratorioNuevo, UnOdontolo)
            Me.Cursor = Cursors.Default
            Me.Close()

        Catch ex As Exception
            ' Any failure shows its message and keeps the dialog open with its inputs.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub
End Class
