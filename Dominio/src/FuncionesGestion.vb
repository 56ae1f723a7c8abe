Imports Datos
Imports Datos.PersistenteGestion

Public Class FuncionesGestion

    ''' <summary>
    ''' Prepares a value for the single-quoted SQL literals built below by doubling each backslash
    ''' and each single quote, so it's\x becomes it''s\\x. Nothing is passed through unchanged, and
    ''' VB string concatenation then treats it as empty text.
    ''' </summary>
    Private Shared Function EscaparTexto(ByVal valor As String) As String
        If valor Is Nothing Then Return Nothing
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Agrega un cliente a la tabla clientes
    ''' </summary>
    Public Shared Function AgregarClienteGestion(ByVal c As ClienteGestion) As Boolean
        ' Either returns True once the row is stored or throws an Exception whose message appends
        ' the underlying error text after a line break, so False is never returned.
        Try

            Dim sha1 As New CifSha1()
            ' The password goes through CifSha1.Cifrar with the encoding name UTF-8, and only that
            ' result is stored in the pass column; BuscarClienteXMail later reads back this
            ' transformed value.
            Dim cifrada As String = sha1.Cifrar(c.pPass, "UTF-8")
            ' Currency is fixed to USD for every new client instead of coming from the
            ' ClienteGestion.
            Dim strSql As String = "INSERT INTO `client`(`email`, `pass`, `first_name`, `last_name`, `company`, `country`, currency) " + _
                                  "VALUES ('" + EscaparTexto(c.pMail) + "','" + EscaparTexto(cifrada) + "', '" + EscaparTexto(c.pNombre) + "' ,'" + EscaparTexto(c.pApellido) + "','" + EscaparTexto(c.pEmpresa) + "','" + EscaparTexto(c.pPais) + "','USD') "
            ' The value returned for the insert becomes the argument's pId, so the caller's object
            ' carries the new row's id.
            c.pId = EjecutarLastInsertedId(strSql)
            Return True
        Catch ex As Exception
            Throw New Exception("El cliente no se pudo Agreagar" + vbCrLf + ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' A client is returned only when exactly one row has that email; zero or several matches both
    ''' give Nothing. Columns are converted implicitly, so a NULL column makes the assignment throw.
    ''' </summary>
    Public Shared Function BuscarClienteXMail(ByVal mail As String) As ClienteGestion


        Dim sSQL As String
        sSQL = "Select * from client where email = '" + EscaparTexto(mail) + "'"
        Dim ds As DataSet = EjecutarSQL(sSQL, Nothing, "client")
        If ds.Tables("client").Rows.Count = 1 Then
            Dim UnClienteGestion As New ClienteGestion
            UnClienteGestion.pId = ds.Tables("client").Rows(0).Item("id")
            UnClienteGestion.pMail = ds.Tables("client").Rows(0).Item("email")
            UnClienteGestion.pPass = ds.Tables("client").Rows(0).Item("pass")
            UnClienteGestion.pNombre = ds.Tables("client").Rows(0).Item("first_name")
            UnClienteGestion.pApellido = ds.Tables("client").Rows(0).Item("last_name")
            UnClienteGestion.pEmpresa = ds.Tables("client").Rows(0).Item("company")
            UnClienteGestion.pPais = ds.Tables("client").Rows(0).Item("country")
            Return UnClienteGestion
        End If

        Return Nothing


    End Function


    ''' <summary>
    ''' Updates dePrueba and IdPlan through PersistenteGlob instead of the unqualified
    ''' PersistenteGestion helpers, inserting all three values unquoted from their ToString text.
    ''' </summary>
    Public Shared Function ModificarEstadoCliente(ByVal c As ClientePelravel) As Boolean
        Try

            Dim strSql As String = "UPDATE `Clientes` SET  `dePrueba`=" + c.pDePrueba.ToString() + ", `IdPlan`=" + c.pIdPlan.ToString() + "  WHERE id_cliente =" + c.pId.ToString()

            PersistenteGlob.EjecutarSQL(strSql, Nothing, "clientes")

            Return True
        Catch ex As Exception


        End Try
    End Function

    ''' <summary>
    ''' Sends nothing: it only records the message as a MAILS row through PersistenteGlob, with text
    ''' fields escaped and the Boolean written as the bare word True or False. The returned id is
    ''' then stored in pIdMail.
    ''' </summary>
    Public Shared Function AgregarMail(ByVal m As Mail) As Boolean
        Try

            Dim sSQL As String = " INSERT INTO `MAILS`( `Mail`, `Contrasenia`, `Destino`, `Asunto`, `Cuerpo`, `Host`, `Enviado`) " + _
                " VALUES ('" + EscaparTexto(m.pMail) + "','" + EscaparTexto(m.pcontraseña) + "','" + EscaparTexto(m.pDestino) + "','" + EscaparTexto(m.pAsunto) + "','" + EscaparTexto(m.pCuerpo) + "','" + EscaparTexto(m.pHost) + "'," + m.pEnviado.ToString + ") "

            m.pIdMail = PersistenteGlob.EjecutarLastInsertedId(sSQL)
            Return True
        Catch ex As Exception
            Throw New Exception("El cliente no se pudo Agreagar" + vbCrLf + ex.Message)
        End Try
    End Function



    ''' <summary>
    ''' The hash input is the highest existing invoice id after the word Factura, so a top id of 41
    ''' gives Factura41 before Cifrar. The result depends only on that id and changes only after
    ''' another invoice row is added.
    ''' </summary>
    Public Shared Function getNewHash() As String
        Dim sha1 As New CifSha1()
        Dim retorno = sha1.Cifrar("Factura" & getUltimaIdFactura, "UTF-8")
        Return retorno
    End Function
    ''' <summary>
    ''' The subquery picks MAX(id). An empty invoice table gives no row, so 0 is returned and the
    ''' input becomes Factura0.
    ''' </summary>
    Public Shared Function getUltimaIdFactura() As Integer
        Dim co As New ArrayList
        Dim sSQL As String
        sSQL = "Select * from invoice where id = ( select MAX(id) from invoice ) "
        Dim ds As DataSet
        ds = EjecutarSQL(sSQL, Nothing, "invoice")
        Dim i As Integer
        Dim retorno = 0
        If ds.Tables("invoice").Rows.Count = 1 Then
            retorno = ds.Tables("invoice").Rows(0).Item("id")
        End If
        Return retorno
    End Function

    Public Shared Function agregarFactura(ByVal f As Factura) As Boolean
        Try


            ' Dates are written as year-month-day without zero padding and a fixed time and
            ' offset: month 3 and day 5 give -3-5 followed by T17:12:24-02:00, so only the date
            ' part is kept.
            Dim due_at As String = f.PDue_at.Year & "-" & f.PDue_at.Month & "-" & f.PDue_at.Day & "T17:12:24-02:00"
            Dim created_at As String = f.pCreated_at.Year & "-" & f.pCreated_at.Month & "-" & f.pCreated_at.Day & "T17:12:24-02:00"
            Dim updated_at As String = f.pUpdated_at.Year & "-" & f.pUpdated_at.Month & "-" & f.pUpdated_at.Day & "T17:12:24-02:00"

            ' The hash is computed inside this statement from the latest existing invoice and is
            ' not copied onto the Factura. Every invoice gets the literal 1 for approved and 2 for
            ' gateway_id.
            Dim sSQL As String = "INSERT INTO `invoice`(`client_id`, serie ,`nr`, `hash`, `approved`, `currency`,  seller_company,seller_email ,buyer_first_name ,buyer_last_name, buyer_country ,buyer_email ,due_at ,created_at ,updated_at, gateway_id)  " + _
                "VALUES(" + f.pIdCliente.ToString() + ",'" + EscaparTexto(f.pSerie) + "', '" + EscaparTexto(f.pNr) + "' ,'" + EscaparTexto(getNewHash()) + "'," + 1.ToString + ",'" + EscaparTexto(f.pCurrency) + "','" + EscaparTexto(f.pSeller_company) + "','" + EscaparTexto(f.pSeller_email) + "','" + EscaparTexto(f.pBuyer_first_name) + "','" + EscaparTexto(f.pBuyer_last_name) + "','" + EscaparTexto(f.pbuyer_country) + "','" + EscaparTexto(f.pBuyer_email) + "','" + due_at + "','" + created_at + "','" + updated_at + "'," + 2.ToString + " ) "

            ' The new row's id is written into pId; invoice_item rows refer to an invoice through
            ' invoice_id.
            f.pId = EjecutarLastInsertedId(sSQL)
            Return True
        Catch ex As Exception
            Throw New Exception("El cliente no se pudo Agreagar" + vbCrLf + ex.Message)
        End Try
    End Function
    Public Shared Function agregarLineaFactura(ByVal l As LineaFactura) As Boolean
        Dim created_at As String = l.pCreated_at.Year & "-" & l.pCreated_at.Month & "-" & l.pCreated_at.Day & "T17:12:24-02:00"
        Dim updated_at As String = l.pUpdated_at.Year & "-" & l.pUpdated_at.Month & "-" & l.pUpdated_at.Day & "T17:12:24-02:00"
        ' Converting the Decimal to String uses the current culture, so 12.5 can become 12,5. The
        ' Replace restores 12.5, so the unquoted value reads as one number in the VALUES list.
        Dim price As String = l.pprice
        price = price.Replace(",", ".")

        Try
            ' type, task and status come from the LineaFactura, which defaults them to custon,
            ' void and pending_payment.
            Dim sSQL As String = "INSERT INTO `invoice_item`(`invoice_id`, type ,`task`, `status`, `title`, `quantity`, `price`,  created_at,updated_at )  " + _
            "VALUES(" + l.pInvoice_id.ToString + ",'" + EscaparTexto(l.pType) + "','" + EscaparTexto(l.ptask) + "' ,'" + EscaparTexto(l.pstatus) + "','" + EscaparTexto(l.ptitle) + "'," + l.pquantity.ToString + ", " + price + " ,'" + created_at + "','" + updated_at + "' ) "
            l.pId = EjecutarLastInsertedId(sSQL)
            Return True
        Catch ex As Exception
            Throw New Exception("El cliente no se pudo Agreagar" + vbCrLf + ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Builds one LineaFactura per invoice_item row with that invoice_id, in the order the database
    ''' returns them. With no match the result is an empty ArrayList, not Nothing.
    ''' </summary>
    Public Shared Function CargarLineasFactura(ByVal idFactura As Integer) As ArrayList
        Dim co As New ArrayList
        Dim sSQL As String
        sSQL = "Select * from invoice_item where invoice_id = " & idFactura
        Dim ds As DataSet
        ds = EjecutarSQL(sSQL, Nothing, "invoice_item")
        Dim i As Integer
        For i = 0 To ds.Tables("invoice_item").Rows.Count - 1
            Dim l As New LineaFactura
            l.pId = ds.Tables("invoice_item").Rows(i).Item("id")
            l.pInvoice_id = ds.Tables("invoice_item").Rows(i).Item("invoice_id")
            l.pType = ds.Tables("invoice_item").Rows(i).Item("type")
            l.pstatus = ds.Tables("invoice_item").Rows(i).Item("status")
            l.ptask = ds.Tables("invoice_item").Rows(i).Item("task")
            l.ptitle = ds.Tables("invoice_item").Rows(i).Item("title")
            l.pquantity = ds.Tables("invoice_item").Rows(i).Item("quantity")
            l.pprice = ds.Tables("invoice_item").Rows(i).Item("price")
            l.pCreated_at = ds.Tables("invoice_item").Rows(i).Item("created_at")
            l.pUpdated_at = ds.Tables("invoice_item").Rows(i).Item("updated_at")

            co.Add(l)
        Next
        Return co
    End Function

    ''' <summary>
    ''' Loads the client's invoices whose status is unpaid, one Factura per row. The approved,
    ''' status and gateway_id columns are not copied.
    ''' </summary>
    Public Shared Function CargarfacturasPendientes(ByVal c As ClienteGestion) As ArrayList
        Dim co As New ArrayList
        Dim sSQL As String
        sSQL = "Select * from invoice where status = 'unpaid' and client_id = " & c.pId
        Dim ds As DataSet
        ds = EjecutarSQL(sSQL, Nothing, "invoice")
        Dim i As Integer
        For i = 0 To ds.Tables("invoice").Rows.Count - 1
            Dim UnaFactura As New Factura
            UnaFactura.pId = ds.Tables("invoice").Rows(i).Item("id")
            UnaFactura.pIdCliente = ds.Tables("invoice").Rows(i).Item("client_id")
            UnaFactura.pSerie = ds.Tables("invoice").Rows(i).Item("serie")
            UnaFactura.pNr = ds.Tables("invoice").Rows(i).Item("nr")
            UnaFactura.pCurrency = ds.Tables("invoice").Rows(i).Item("currency")
            UnaFactura.pSeller_company = ds.Tables("invoice").Rows(i).Item("seller_company")
            UnaFactura.pSeller_email = ds.Tables("invoice").Rows(i).Item("seller_email")
            ' Among the methods here, phash is set only on this line. EnviarMailRegistroYfactura
            ' builds its payment link from it.
            UnaFactura.phash = ds.Tables("invoice").Rows(i).Item("hash")

            UnaFactura.pBuyer_first_name = ds.Tables("invoice").Rows(i).Item("buyer_first_name")
            UnaFactura.pBuyer_last_name = ds.Tables("invoice").Rows(i).Item("buyer_last_name")
            UnaFactura.pbuyer_country = ds.Tables("invoice").Rows(i).Item("buyer_country")
            UnaFactura.pBuyer_email = ds.Tables("invoice").Rows(i).Item("buyer_email")

            UnaFactura.PDue_at = ds.Tables("invoice").Rows(i).Item("due_at")
            UnaFactura.pCreated_at = ds.Tables("invoice").Rows(i).Item("created_at")
            UnaFactura.pUpdated_at = ds.Tables("invoice").Rows(i).Item("Updated_at")

            co.Add(UnaFactura)
        Next
        Return co
    End Function


    ''' <summary>
    ''' Composes the welcome message for a new client, with the client number and a payment link
    ''' built from the invoice's phash, and only queues it through AgregarMail.
    ''' </summary>
    Public Shared Function EnviarMailRegistroYfactura(ByVal c As ClientePelravel, ByVal cg As ClienteGestion, ByVal f As Factura) As Boolean
        Dim mailCliente As String = c.pMail
        Dim asunto As String = "Bienvenido a MyOdonto."
        Dim pass As String = "<MAIL_PASSWORD>"
        ' The greeting uses the ClientePelravel's ToString and pNro, and the payment link ends
        ' with the Factura's phash.
        Dim strCuerpo As String = "<html> <body><div><img src=""http://www.valledorit.example/images/logoMyOdonto.png"" width=""443"" height=""69""/></div><p style=""font-family: sans-serif; font-size: 14px;"">Estimado " + c.ToString() + ":<br/><br/>Le agradecemos la contratación de <strong>MyOdonto.</strong></p><p style=""font-family: sans-serif; font-size: 14px;"">Este software le permitirá mejorar y automatizar los procesos en su trabajo diario.</p><p style=""font-family: sans-serif; font-size: 14px;"">Le recordamos que su número de cliente es: <strong>" + c.pNro + "</strong> por favor conserve este número y no se lo revele a nadie, dado que este número lo vincula con su licencia de uso. <br/><p style=""font-family: sans-serif; font-size: 14px;"">En caso de perder este número podrá recuperarlo con su e-mail de registro.</p> <p style=""font-family: sans-serif; font-size: 14px;"">Le recordamos que dispone de un soporte técnico las 24hs, los 365 días del año.<br/><p style=""font-family: sans-serif; font-size: 14px;"">Además puede contar con la ayuda en línea por cualquier inquietud.<br/> <br/><p style=""font-family: sans-serif; font-size: 14px;"">Su factura ya fue generada, puede abonarla haciendo click en el siguiente enlace:</p><strong> <a href=""http://www.valledorit.example/adm/index.php/invoice/" + f.phash + """>  CLICK AQUÍ PARA PAGAR SU FACTURA  </a> </strong><p style=""font-family: sans-serif; font-size: 14px;"">Haga click en el siguiente enlace para visualizar una corta presentación que le enseñará a dar sus primeros pasos en MyOdonto:<br/><p style=""font-family: sans-serif; font-size: 14px;"">  http://www.valledorit.example/myodonto/primerospasos<br/>El equipo de valledor | Soluciones IT queda a su entera disposición.</p> <img src=""http://www.valledorit.example/images/logovalledorc.png"" width=""200"" height=""74""/><br/><div><p style=""font-family: sans-serif; font-size: 12px;""> © 2013 valledor | Soluciones IT. <a href=""http://www.valledorit.example/"" target=""_blank"">www.valledorit.example</a></p></div></body></html>"
        Dim host As String = "valledorit.example"
        Dim mail As String = "myodonto@valledorit.example"
        ' Enviado is False, so the stored row starts as unsent. The method returns True unless
        ' AgregarMail throws.
        Dim m As Mail = New Mail(mail, pass, mailCliente, asunto, strCuerpo, host, False)
        AgregarMail(m)
        Return True

    End Function

    ''' <summary>
    ''' Reads precio through PersistenteGlob. When the id matches no row or several rows, the
    ''' Decimal default of 0 is returned.
    ''' </summary>
    Public Shared Function getPrecioPrograma(ByVal idPrograma As Integer) As Decimal
        Dim co As New ArrayList
        Dim sSQL As String
        sSQL = "Select precio from PROGRAMA where id_programa = " + idPrograma.ToString + ""
        Dim ds As DataSet
        ds = PersistenteGlob.EjecutarSQL(sSQL, Nothing, "programa")
        Dim i As Integer
        Dim retorno As Decimal
        If ds.Tables("programa").Rows.Count = 1 Then
            retorno = ds.Tables("programa").Rows(0).Item("precio")
        End If
        Return retorno
    End Function


End Class
