''' <summary>
''' Form that moves a client onto a paid plan. The constructor loads the plans once into listaPlanes
''' and shows their prices. The Next button reads that same list to price the chosen option and asks
''' for confirmation. It then stores an invoice and its lines, tries to mail it, and saves the
''' client with pDePrueba cleared and the chosen plan id.
''' </summary>
Public Class IUAmpliarLicencia

    Dim fun As New Funciones
    Dim cliG As ClienteGestion
    Dim cliO As Cliente
    Dim listaPlanes As ArrayList

    Public Sub New(ByVal cliG As ClienteGestion, ByVal cliO As Cliente)

        ' Llamada requerida para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Me.cliG = cliG
        Me.cliO = cliO
        Me.cargarPlabes()

    End Sub

    ''' <summary>
    ''' Matches plans by pIdPlan, so list order does not matter here.
    ''' </summary>
    Sub cargarPlabes()
        listaPlanes = fun.CargarPlanes
        For Each p As Plan In listaPlanes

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

    Private Sub BtnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSiguiente.Click
        ' If no option is checked, plan stays 0 and costo stays 0 when the invoice is built.
        Dim plan As Integer = 0
        Dim costo As Decimal
        Dim lineaFact As String = ""

        If rbPlan1.Checked Then
            ' Positions 0, 1 and 2 are read here, so this expects CargarPlanes to return plans
            ' ordered by id 1, 2, 3.
            costo = CType(listaPlanes(0), Plan).pCostoMensual
            plan = 1
            lineaFact = "Cuota Mensual - MyOdonto"
        ElseIf Rb2.Checked Then
            costo = CType(listaPlanes(1), Plan).pCostoAnual
            plan = 2
            lineaFact = "Cuota Anual - MyOdonto"
        ElseIf Rb3.Checked Then
            costo = CType(listaPlanes(2), Plan).pCostoUnico
            plan = 3
            lineaFact = "Licencia - MyOdonto"
        End If

        If MsgBox("¿Desea continuar con la operación? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim f As Factura
            Dim d As DateTime
            d = fun.CargarFechaActual()
            ' Arithmetic binds before &, so a last id of 41 gives the number "00042". The due date
            ' is five days after the current date.
            f = New Factura(cliG.pId, "A", "000" & FuncionesGestion.getUltimaIdFactura() + 1, FuncionesGestion.getNewHash(), True, "USD", "valledor", "myodonto@empresa.example", cliG.pNombre, cliG.pApellido, cliG.pPais, cliG.pMail, d.AddDays(5), d, d)
            If FuncionesGestion.agregarFactura(f) Then
                Dim ls As LineaFactura
                ls = New LineaFactura(f.pId, lineaFact, costo, d, d)
                FuncionesGestion.agregarLineaFactura(ls)
                ' Plan 3 gets a second line billing the annual cost on top of the one-off price.
                If plan = 3 Then
                    ls = New LineaFactura(f.pId, "Cuota Anual - MyOdonto", CType(listaPlanes(2), Plan).pCostoAnual, d, d)
                    FuncionesGestion.agregarLineaFactura(ls)
                End If
            End If
            ' Any mail exception is swallowed, so the client update below still runs.
            Try
                fun.EnviarMailRegistroYfactura(cliO, cliG, f)
            Catch ex As Exception

            End Try

            ' Runs whether or not agregarFactura returned True.
            cliO.pDePrueba = False
            cliO.pIdPlan = plan
            fun.ModificarEstadoCliente(cliO)
            MsgBox("Se le ha enviado un mail a " & cliG.pMail & vbCrLf & "con la indicaciones para efecturar su pago.", MsgBoxStyle.Information)
            Me.Close()
        End If

    End Sub
End Class
