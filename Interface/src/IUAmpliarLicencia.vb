Imports Dominio
Imports Servicios

Public Class IUAmpliarLicencia
    Private iu As IULogin
    Private cliG As ClienteGestion
    Private cliO As ClientePelravel
    Private listaPlanes As ArrayList
    ''' <summary>
    ''' Loads the plan prices as soon as the form is built, so listaPlanes is filled before any
    ''' click on btnAceptar.
    ''' </summary>
    Public Sub New(ByVal iu As IULogin, ByVal cliG As ClienteGestion, ByVal cliO As ClientePelravel)
        InitializeComponent()
        Me.iu = iu
        Me.cliG = cliG
        Me.cliO = cliO
        Me.cargarPlabes()
    End Sub
    Public Sub cargarPlabes()
        Me.listaPlanes = Fachada.instancia.CargarPlanes
        For Each p As Plan In Me.listaPlanes
            ' Each plan id feeds its own cost fields: plan 1 shows its monthly cost, plan 2 its
            ' yearly cost, and plan 3 both its one-off and its yearly cost.
            If p.pIdPlan = 1 Then
                Me.txtCostoP1.Text = p.pCostoMensual & " USD"
            ElseIf p.pIdPlan = 2 Then
                Me.txtCostoP2.Text = p.pCostoAnual & " USD"
            ElseIf p.pIdPlan = 3 Then
                Me.txtCostoP3.Text = p.pCostoUnico & " USD"
                Me.txtCostoP3m.Text = p.pCostoAnual & " USD Anuales"
            End If
        Next
    End Sub
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim idPlan As Integer = 0
        Dim descFactura As String = ""
        Dim costoTotal As Decimal
        If Me.rbPlan1.Checked = True Then
            ' Plans are picked by list position, so this relies on CargarPlanes returning plans 1,
            ' 2 and 3 at indexes 0, 1 and 2; with no option checked, idPlan stays 0 and costoTotal
            ' stays 0.
            costoTotal = CType(Me.listaPlanes.Item(0), Plan).pCostoMensual
            idPlan = 1
            descFactura = "Cuota Mensual - MyOdonto"
        ElseIf Me.Rb2.Checked = True Then
            costoTotal = CType(Me.listaPlanes.Item(1), Plan).pCostoAnual
            idPlan = 2
            descFactura = "Cuota Anual - MyOdonto"
        ElseIf Me.Rb3.Checked = True Then
            costoTotal = CType(Me.listaPlanes.Item(2), Plan).pCostoUnico
            idPlan = 3
            descFactura = "Licencia - MyOdonto"
        End If
        If (MsgBox("¿Desea continuar con la operación? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo)) = MsgBoxResult.Yes Then
            Dim fecha As Date = Fachada.instancia.CargarFechaActual()
            ' The invoice number is "000" joined to the last invoice id plus one, so a last id of
            ' 41 gives "00042"; the due date is five days after the current date.
            Dim factura As Factura = New Factura(Me.cliG.pId, "A", "000" & FuncionesGestion.getUltimaIdFactura + 1, FuncionesGestion.getNewHash, True, "USD", "valledor", "myodonto@valledor.example", Me.cliG.pNombre, Me.cliG.pApellido, Me.cliG.pPais, Me.cliG.pMail, fecha.AddDays(5), fecha, fecha)
            If FuncionesGestion.agregarFactura(factura) Then
                Dim lineaFac As LineaFactura = New LineaFactura(factura.pId, descFactura, costoTotal, fecha, fecha)
                FuncionesGestion.agregarLineaFactura(lineaFac)

                ' Plan 3 invoices get a second line for its yearly cost, alongside the one-off
                ' licence cost.
                If idPlan = 3 Then
                    lineaFac = New LineaFactura(factura.pId, "Cuota Anual - MyOdonto", CType(Me.listaPlanes.Item(2), Plan).pCostoAnual, fecha, fecha)
                    FuncionesGestion.agregarLineaFactura(lineaFac)
                End If
            End If
            Try
                FuncionesGestion.EnviarMailRegistroYfactura(Me.cliO, Me.cliG, factura)
            Catch ex As Exception

            End Try
            ' Tells the login form that the licence was extended.
            Me.iu.AmpliarLicencia = True

            ' The client leaves trial mode and takes the chosen plan id, and
            ' ModificarEstadoCliente then saves that state.
            cliO.pDePrueba = False
            cliO.pIdPlan = idPlan
            FuncionesGestion.ModificarEstadoCliente(cliO)
            MsgBox("Se le ha enviado un mail a " & Me.cliG.pMail & vbCrLf & "con la indicaciones para efecturar su pago.", MsgBoxStyle.Information)
            Me.Close()
        End If
    End Sub


End Class
