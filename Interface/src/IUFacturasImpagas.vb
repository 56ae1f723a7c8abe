Imports Dominio

''' <summary>
''' Lista las facturas impagas que le pasa IULogin. "Continuar" marca los pagos como verificados
''' en el login y deja seguir; "Salir" cierra sin marcarlos, y el login termina el programa.
''' </summary>
Public Class IUFacturasImpagas

    Private iu As IULogin
    Private cliG As ClienteGestion
    Private listaFacturas As ArrayList

    Public Sub New(ByVal iu As IULogin, ByVal cliG As ClienteGestion, ByVal listaFacturas As ArrayList)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.iu = iu
        Me.cliG = cliG
        Me.listaFacturas = listaFacturas
        CargarFacturas()

    End Sub

    Private Sub CargarFacturas()
        lblMensaje.Text = "Estimado " & cliG.ToString & ": tiene " & listaFacturas.Count & " factura(s) pendiente(s) de pago."
        dgvFacturas.Rows.Clear()
        For Each unaFactura As Factura In listaFacturas
            dgvFacturas.Rows.Add(unaFactura.ToString, unaFactura.PDue_at.ToShortDateString, unaFactura.pCurrency)
        Next
    End Sub

    Private Sub btnContinuar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinuar.Click
        iu.pagosVerificados = True
        Me.Close()
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        iu.pagosVerificados = False
        Me.Close()
    End Sub

End Class
