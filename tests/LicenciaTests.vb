Imports Dominio
Imports Servicios
Imports [Interface]

''' <summary>
''' The licence dialogs as IULogin opens them from its start-up checks, which end at the internet
''' check here: the test takes them up behind it, with a trial client registered through the setup
''' program's own code and loaded as IULogin.inicializar loads it. The client and what it was billed are
''' removed at the end.
''' </summary>
Public Class LicenciaTests
    Implements IDisposable

    Private ReadOnly fun As New WindowsApplication1.Funciones()
    Private ReadOnly mail As String = Instalacion.MailNuevo()
    Private registrado As WindowsApplication1.Cliente
    Private cliO As ClientePelravel
    Private cliG As ClienteGestion

    Public Sub New()
        Entorno.Preparar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If registrado IsNot Nothing Then fun.QuitarCliente(registrado.pId)
        UpdateTests.Ejecutar("central", "DELETE FROM MAILS WHERE Destino=@m", ("@m", mail))
        UpdateTests.Ejecutar("gestion", "DELETE FROM invoice_item WHERE invoice_id IN (SELECT i.id FROM invoice i JOIN client c ON c.id=i.client_id WHERE c.email=@m)", ("@m", mail))
        UpdateTests.Ejecutar("gestion", "DELETE FROM invoice WHERE client_id IN (SELECT id FROM client WHERE email=@m)", ("@m", mail))
        UpdateTests.Ejecutar("gestion", "DELETE FROM client WHERE email=@m", ("@m", mail))
    End Sub

    ''' <summary>
    ''' A trial client registered on the given day in the central and billing databases, as IURegistro
    ''' registers it; then read back as IULogin.inicializar reads it.
    ''' </summary>
    Private Sub Registrar(ByVal fechaRegistro As Date)
        registrado = New WindowsApplication1.Cliente(0, fun.GenerarNroCliente(), "Ana Perez", New Programa(6), "", "", True,
                                                     fechaRegistro.ToShortDateString(), True, mail, 0, False, "127.0.0.1", "Uruguay", 0)
        fun.AgregarCliente(registrado)
        FuncionesGestion.AgregarClienteGestion(New ClienteGestion(0, "Ana", "Perez", "clave1", mail, "", "Uruguay"))
        cliO = Fachada.instancia.CargarClientesPelravel(registrado.pNro)
        cliG = FuncionesGestion.BuscarClienteXMail(cliO.pMail)
    End Sub

    ''' <summary>
    ''' Runs accion through ConModales; each modal dialog it opens whose type has a step gets that step,
    ''' as a user's click. Message boxes are left to Avisos. Returns the other modal forms met, in order.
    ''' </summary>
    Private Function Respondiendo(ByVal accion As Action, ByVal pasos As Dictionary(Of String, Action(Of Form))) As List(Of String)
        Return ConModales(accion,
                          Sub(f)
                              If pasos.ContainsKey(f.GetType.Name) Then pasos(f.GetType.Name)(f)
                          End Sub).Where(Function(n) n <> "MessageBoxForm").ToList
    End Function

    ''' <summary>
    ''' The trial notice shows the days left; "Ampliar licencia" opens the plans, and the annual plan
    ''' bought leaves an unpaid invoice with its line in the billing database (the one the next start
    ''' finds) and takes the client out of the trial in the central database.
    ''' </summary>
    <Fact>
    Public Sub AvisoDePruebaMuestraLosDiasYElPlanContratadoQuedaImpagoYSaleDePrueba()
        Registrar(Date.Today)
        Dim login As New IULogin
        ' The days left, worked out as IULogin.inicializar does
        Dim dias As Long = DateDiff(DateInterval.Day, Fachada.instancia.CargarFechaActual(), CDate(cliO.pFechaRegistro).AddDays(30))
        Dim aviso As String = Nothing
        Dim abiertos As List(Of String)

        Using avisos As New Avisos(DialogResult.Yes)
            abiertos = Respondiendo(Sub() login.MostrarDiasRestantes(cliG, cliO, dias),
                                    New Dictionary(Of String, Action(Of Form)) From {
                                        {"IUAvisoLicenciaPrueba", Sub(d)
                                                                      aviso = d.Controls.Find("Label1", True)(0).Text
                                                                      Pulsar(d, "btnAceptar_Click")
                                                                  End Sub},
                                        {"IUAmpliarLicencia", Sub(d)
                                                                  DirectCast(d.Controls.Find("Rb2", True)(0), RadioButton).Checked = True
                                                                  Pulsar(d, "btnAceptar_Click")
                                                              End Sub}})
            Assert.Contains(mail, avisos.Textos.Last())
        End Using

        Assert.Equal({"IUAvisoLicenciaPrueba", "IUAmpliarLicencia"}, abiertos)
        Assert.EndsWith(vbCrLf & dias & " días.", aviso)
        Assert.True(login.AmpliarLicencia)
        Dim factura As Factura = Assert.Single(FuncionesGestion.CargarfacturasPendientes(cliG).Cast(Of Factura))
        Assert.Equal(cliG.pMail, factura.pBuyer_email)
        Dim linea As LineaFactura = Assert.Single(FuncionesGestion.CargarLineasFactura(factura.pId).Cast(Of LineaFactura))
        Assert.Equal("Cuota Anual - MyOdonto", linea.ptitle)
        Assert.Equal(CType(Fachada.instancia.CargarPlanes()(1), Plan).pCostoAnual, CDec(linea.pprice))
        Dim central As DataRow = Instalacion.Consultar("central", "SELECT dePrueba, IdPlan FROM Clientes WHERE id_cliente=@c", "@c", cliO.pId).Rows(0)
        Assert.False(CBool(central("dePrueba")))
        Assert.Equal(2, CInt(central("IdPlan")))
    End Sub

    ''' <summary>
    ''' A trial past its 30 days opens IULicenciaVencida instead; "Cancelar" answers False, on which
    ''' IULogin ends the program, and nothing is billed.
    ''' </summary>
    <Fact>
    Public Sub LicenciaVencidaCanceladaNoDejaSeguir()
        Registrar(Date.Today.AddDays(-31))
        Dim login As New IULogin
        Assert.True(Fachada.instancia.CargarFechaActual() >= CDate(cliO.pFechaRegistro).AddDays(30))
        Dim sigue As Boolean = True

        Dim abiertos = Respondiendo(Sub() sigue = login.LicenciaPruebaVencida(cliG, cliO),
                                    New Dictionary(Of String, Action(Of Form)) From {
                                        {"IULicenciaVencida", Sub(d) Pulsar(d, "btnSalir_Click")}})

        Assert.Equal({"IULicenciaVencida"}, abiertos)
        Assert.False(sigue)
        Assert.Empty(FuncionesGestion.CargarfacturasPendientes(cliG))
        Assert.True(Fachada.instancia.CargarClientesPelravel(registrado.pNro).pDePrueba)
    End Sub
End Class
