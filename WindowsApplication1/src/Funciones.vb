Imports System.Data
Imports System.Data.Common
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports System.Net
Imports System.Security.Cryptography
Imports Mail = Dominio.Mail

''' <summary>
''' Client lookups, registration, client-number generation, welcome-mail composition, SMTP sending
''' and plan loading. Every database call goes through PersistenteGlob's shared helpers, and each
''' helper opens its own connection and closes it again. The two mail builders do not talk to SMTP
''' themselves. They hand a Mail object to FuncionesGestion.AgregarMail, while EnviarMail takes a
''' Mail object and performs the actual send.
''' </summary>
Public Class Funciones

    ''' <summary>
    ''' Nothing becomes an empty string. Any other value goes through MySqlHelper.EscapeString, so
    ''' quotes and backslashes in it cannot close the '...' literal that the callers wrap around the
    ''' result when they concatenate SQL text.
    ''' </summary>
    Private Function EscaparSQL(ByVal valor As String) As String
        If valor Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(valor)
    End Function

    ''' <summary>
    ''' Takes four bytes from the cryptographic generator and maps them into [minimo, maximo). The
    ''' unsigned value, modulo the width maximo - minimo, is added to minimo, so maximo itself is
    ''' never returned. Example: (65, 90) gives width 25, so results run from 65 to 89. Equal bounds
    ''' make the modulus zero and throw DivideByZeroException. A maximo below minimo makes CUInt of
    ''' a negative width throw OverflowException.
    ''' </summary>
    Private Function NumeroAleatorio(ByVal minimo As Integer, ByVal maximo As Integer) As Integer
        Dim bytes(3) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        ' Reading the bytes as UInt32 keeps the value non-negative. The remainder below therefore
        ' stays in 0..width-1, and CInt of it cannot overflow.
        Dim valor As UInteger = BitConverter.ToUInt32(bytes, 0)
        Return minimo + CInt(valor Mod CUInt(maximo - minimo))
    End Function

    ''' <summary>
    ''' Looks a client up by client number. A Cliente is built only when exactly one row matches, so
    ''' both an unknown number and a number stored on several rows return Nothing. Columns are read
    ''' by name, so renaming a column in the Clientes table breaks this mapping.
    ''' </summary>
    Public Function BuscarClienteXNro(ByVal Nro As String) As Cliente
        Dim rs As DataSet
        Dim listaParam As New System.Collections.ArrayList
        Dim Sql As String = "Select * from Clientes where nro_cliente = '" & EscaparSQL(Nro) & "'"
        ' Passing Nothing makes EjecutarSQL create a fresh DataSet with a "Clientes" table. That
        ' table is present even when the query matches no rows, so the Rows.Count test below does
        ' not need a Nothing check.
        rs = PersistenteGlob.EjecutarSQL(Sql, Nothing, "Clientes")
        If rs.Tables("Clientes").Rows.Count = 1 Then
            Dim Cliente As New Cliente
            Cliente.pId = rs.Tables("Clientes").Rows(0).Item("id_cliente")
            Cliente.pNro = rs.Tables("Clientes").Rows(0).Item("nro_cliente")
            Cliente.pNombre = rs.Tables("Clientes").Rows(0).Item("Nombre")
            Cliente.pci = rs.Tables("Clientes").Rows(0).Item("ci")
            Cliente.prut = rs.Tables("Clientes").Rows(0).Item("rut")
            Cliente.pHabilitado = rs.Tables("Clientes").Rows(0)("Habilitado")
            ' The program is not loaded here. The Cliente only receives a Programa constructed
            ' from the Id_programa column value.
            Cliente.pPrograma = New Programa(rs.Tables("Clientes").Rows(0).Item("Id_programa"))
            Cliente.pFechaRegistro = rs.Tables("Clientes").Rows(0).Item("fechaRegistro")
            Cliente.pMail = rs.Tables("Clientes").Rows(0).Item("mail")
            Cliente.pDePrueba = rs.Tables("Clientes").Rows(0).Item("dePrueba")
            Cliente.pCantVehiculos = rs.Tables("Clientes").Rows(0).Item("CantVehiculos")
            Cliente.pLocal = rs.Tables("Clientes").Rows(0).Item("Local")
            Cliente.pServer = rs.Tables("Clientes").Rows(0).Item("Server")
            Cliente.pPais = rs.Tables("Clientes").Rows(0).Item("Pais")
            Return Cliente
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Same mapping as BuscarClienteXNro, keyed on the mail column instead. An address registered
    ''' on more than one row gives Nothing, just like an unknown address. Any change to the column
    ''' mapping has to be repeated in both functions.
    ''' </summary>
    Public Function BuscarClienteXMail(ByVal mail As String) As Cliente
        Dim rs As DataSet
        Dim listaParam As New System.Collections.ArrayList
        Dim Sql As String = "Select * from Clientes where mail = '" & EscaparSQL(mail) & "'"
        rs = PersistenteGlob.EjecutarSQL(Sql, Nothing, "Clientes")
        If rs.Tables("Clientes").Rows.Count = 1 Then
            Dim Cliente As New Cliente
            Cliente.pId = rs.Tables("Clientes").Rows(0).Item("id_cliente")
            Cliente.pNro = rs.Tables("Clientes").Rows(0).Item("nro_cliente")
            Cliente.pNombre = rs.Tables("Clientes").Rows(0).Item("Nombre")
            Cliente.pci = rs.Tables("Clientes").Rows(0).Item("ci")
            Cliente.prut = rs.Tables("Clientes").Rows(0).Item("rut")
            Cliente.pHabilitado = rs.Tables("Clientes").Rows(0)("Habilitado")
            Cliente.pPrograma = New Programa(rs.Tables("Clientes").Rows(0).Item("Id_programa"))
            Cliente.pFechaRegistro = rs.Tables("Clientes").Rows(0).Item("fechaRegistro")
            Cliente.pMail = rs.Tables("Clientes").Rows(0).Item("mail")
            Cliente.pDePrueba = rs.Tables("Clientes").Rows(0).Item("dePrueba")
            Cliente.pCantVehiculos = rs.Tables("Clientes").Rows(0).Item("CantVehiculos")
            Cliente.pLocal = rs.Tables("Clientes").Rows(0).Item("Local")
            Cliente.pServer = rs.Tables("Clientes").Rows(0).Item("Server")
            Cliente.pPais = rs.Tables("Clientes").Rows(0).Item("Pais")
            Return Cliente
        Else
            Return Nothing
        End If

    End Function


    ''' <summary>
    ''' Returns 0 when the id matches no row or matches several. idPrograma is an Integer, so it is
    ''' concatenated without quotes.
    ''' </summary>
    Public Function getPrecioPrograma(ByVal idPrograma As Integer) As Decimal
        Dim rs As DataSet
        Dim listaParam As New System.Collections.ArrayList
        Dim Sql As String = "Select precio from PROGRAMA where id_programa = " & idPrograma & ""
        rs = PersistenteGlob.EjecutarSQL(Sql, Nothing, "programa")
        Dim r As Decimal = 0.0
        If rs.Tables("programa").Rows.Count = 1 Then
            r = rs.Tables("programa").Rows(0).Item("precio")
        End If
        Return r
    End Function
    'Busco un numero de cliente que no exista en la db.
    Public Function GenerarNroCliente() As String
        Dim str As String = ""
        Dim nro As Integer
        ' A client number is one uppercase letter followed by the decimal digits of an integer.
        ' NumeroAleatorio(65, 90) yields the character codes 'A' through 'Y', and the number runs
        ' from 9000 to 999999, which gives four to six digits. Example: code 67 and 45123 produce
        ' "C45123".
        str = Convert.ToChar(NumeroAleatorio(65, 90))
        nro = NumeroAleatorio(9000, 1000000)
        str &= nro
        ' Draws again until BuscarClienteXNro finds no matching row, so the returned number is
        ' unused at the moment of the check. Each attempt costs one database round trip.
        While BuscarClienteXNro(str) IsNot Nothing
            str = ""
            str = Convert.ToChar(NumeroAleatorio(65, 90))
            nro = NumeroAleatorio(9000, 1000000)
            str &= nro
        End While

        Return str
    End Function


    ''' <summary>
    ''' Inserts the client and writes the new auto-increment id back into c.pId, so the caller's
    ''' object carries its database id afterwards. The function never returns False: any failure is
    ''' rethrown as a new Exception with the driver message appended.
    ''' </summary>
    Public Function AgregarCliente(ByVal c As Cliente) As Boolean
        Try
            Dim SQL As String
            ' The text fields go through EscaparSQL. pPrograma.pId, CInt(pHabilitado), pDePrueba,
            ' pCantVehiculos and pLocal are concatenated as they are. pPrograma must not be
            ' Nothing, or building the statement throws before any database call is made.
            SQL = "INSERT INTO `Clientes`(`nro_cliente`, `Nombre`, `id_programa`, `ci`, `rut`, `Habilitado`, fechaRegistro, dePrueba , mail, CantVehiculos, Local, Server,  Pais) VALUES ('" & EscaparSQL(c.pNro) & "','" & EscaparSQL(c.pNombre) & "', " & c.pPrograma.pId & " ,'" & EscaparSQL(c.pci) & "','" & EscaparSQL(c.prut) & "'," & CInt(c.pHabilitado) & ",'" & EscaparSQL(c.pFechaRegistro) & "', " & c.pDePrueba & ",'" & EscaparSQL(c.pMail) & "', " & c.pCantVehiculos & ", " & c.pLocal & ", '" & EscaparSQL(c.pServer) & "', '" & EscaparSQL(c.pPais) & "'  ) "
            ' EjecutarLastInsertedId runs the INSERT and reads LastInsertedId from the same
            ' command, which is where the new id comes from.
            c.pId = PersistenteGlob.EjecutarLastInsertedId(SQL)
            Return True
        Catch ex As Exception
            Throw New Exception("El cliente no se pudo Agreagar" & vbNewLine & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Deletes by id and returns True even when no row matched, because the affected-row count
    ''' returned by EjecutarNonQuery is discarded. Failures are rethrown with the driver message
    ''' appended.
    ''' </summary>
    Public Function QuitarCliente(ByVal id As Integer) As Boolean
        Try
            Dim sql As String
            sql = "DELETE FROM `Clientes` WHERE id_cliente = " & id
            PersistenteGlob.EjecutarNonQuery(sql)
            Return True
        Catch ex As Exception
            Throw New Exception("El cliente no se pudo quitar" & vbNewLine & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Reads Fecha from the row with the highest Id in fechas. The loop returns on its first pass,
    ''' so at most one row is used. An empty table and any exception both return Nothing, which for
    ''' a Date is its default value, so callers cannot tell the two cases apart.
    ''' </summary>
    Public Function CargarFechaActual() As Date
        Try
            Dim SQL As String = "Select * from fechas where Id = ( select MAX(Id) from fechas )"
            Dim rs As DataSet
            rs = PersistenteGlob.EjecutarSQL(SQL, Nothing, "fechas")
            Dim fecha As Date
            For x As Integer = 0 To rs.Tables("fechas").Rows.Count - 1
                fecha = rs.Tables("fechas").Rows(x).Item("Fecha")

                Return fecha
            Next
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try


    End Function
    ''' <summary>
    ''' Updates only dePrueba and IdPlan for the row whose id is c.pId. It returns True when the
    ''' statement runs. If it throws, the exception is swallowed and the function ends without a
    ''' Return, which yields the default False.
    ''' </summary>
    Public Function ModificarEstadoCliente(ByVal c As Cliente) As Boolean
        Try
            Dim SQL As String
            SQL = "UPDATE `Clientes` SET  `dePrueba`=" & c.pDePrueba & ", `IdPlan`=" & c.pIdPlan & "  WHERE id_cliente =" & c.pId
            PersistenteGlob.EjecutarNonQuery(SQL)
            Return True
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Builds the HTML welcome message, which includes the client number, the login mail and
    ''' cg.pPass, and passes it to FuncionesGestion.AgregarMail. No SMTP connection is made in this
    ''' function, and it returns True whenever AgregarMail does not throw.
    ''' </summary>
    Public Function EnviarMailRegistro(ByVal c As Cliente, ByVal cg As ClienteGestion) As Boolean
        Dim mail As String = "myodonto@valledorit.example"
        Dim password As String = "<SMTP_PASSWORD>"
        Dim destino As String = c.pMail
        Dim ausunto As String = "Bienvenido a MyOdonto."
        ' c.ToString, c.pNro, c.pMail and cg.pPass are spliced into the HTML as they are, without
        ' encoding. Characters such as < or & in those values are therefore read as markup by the
        ' mail client.
        Dim cuerpo As String = " <html> " _
                    & "<body>" _
                      & "<div>" _
                    & "<img src=""http://www.valledorit.example/images/logoMyOdonto.png"" width=""443"" height=""69""/>" _
                    & "</div>" _
                    & "<p style=""font-family: sans-serif; font-size: 14px;"">Estimado " & c.ToString & ":<br/><br/>Le agradecemos la descarga de <strong>MyOdonto.</strong></p>" _
                    & "<p style=""font-family: sans-serif; font-size: 14px;"">Este software le permitirá mejorar y automatizar los procesos en su trabajo diario.</p>" _
                    & "<p style=""font-family: sans-serif; font-size: 14px;"">Tenemos la certeza de la efectividad de nuestra herramienta que le brindamos un <strong>período de prueba de 30 días totalmente gratuito </strong>para que pueda comprobarlo por Usted mismo.</p>" _
                    & " <p style=""font-family: sans-serif; font-size: 14px;"">Le recordamos que su número de cliente es: <strong>" & c.pNro & "</strong> por favor conserve este número y no se lo revele a nadie, dado que este número lo vincula con su licencia de uso. <br/>En caso de perder este número podrá recuperarlo con su e-mail de registro.</p> " _
                    & "<br/><p style=""font-family: sans-serif; font-size: 14px;"">Además puede contar con la ayuda en línea por cualquier inquietud.<br/> " _
                    & "<p style=""font-family: sans-serif; font-size: 14px;"">Web: <a href=""http://www.valledorit.example/adm"" target=""_blank"">www.valledorit.example/adm</a><br/> " _
                    & "<p style=""font-family: sans-serif; font-size: 14px;"">Usuario: " & c.pMail & " <br/> " _
                    & "<p style=""font-family: sans-serif; font-size: 14px;"">Password: " & cg.pPass & " <br/> " _
                    & "<p style=""font-family: sans-serif; font-size: 14px;"">Esperamos disfrute del período de prueba y recuerde que dispone de la ayuda en línea por cualquier inquietud. <br/>También puede enviar un e-mail a<strong> <a href=""mailto:myodonto@valledorit.example"" target=""_blank"">myodonto@valledorit.example</a></strong> con su consulta y un Asesor se comunicará con Usted.<br/> " _
                    & "<br/><p style=""font-family: sans-serif; font-size: 14px;"">Haga click en el siguiente enlace para visualizar una corta presentación que le enseñará a dar sus primeros pasos en MyOdonto:<br/>" _
                    & "<p style=""font-family: sans-serif; font-size: 14px;""><a href=""http://www.valledorit.example/myodonto/primerospasos"" target=""_blank""> Primeros pasos. </a>  <br/>" _
                    & "<br/>El equipo de valledor | Soluciones IT queda a su entera disposición.</p>" _
                    & " <img src=""http://www.valledorit.example/images/logovalledorc.png"" width=""200"" height=""74""/>" _
                    & "<br/>" _
                    & "<div>" _
                    & "<p style=""font-family: sans-serif; font-size: 12px;""> © 2013 valledor | Soluciones IT. <a href=""http://www.valledorit.example/"" target=""_blank"">www.valledorit.example</a></p>" _
                    & "</div>" _
                    & "</body> " _
                    & "</html>"
        Dim Host = "valledorit.example"
        Dim UnMail As New Mail(mail, password, destino, ausunto, cuerpo, Host, False)
        FuncionesGestion.AgregarMail(UnMail)
        Return True
    End Function
    ''' <summary>
    ''' Same flow as EnviarMailRegistro, but the body thanks the client for a purchase and adds an
    ''' invoice link. The final path segment of that link is f.phash, so f must not be Nothing.
    ''' </summary>
    Public Function EnviarMailRegistroYfactura(ByVal c As Cliente, ByVal cg As ClienteGestion, ByVal f As Factura) As Boolean
        Dim mail As String = "myodonto@valledorit.example"
        Dim password As String = "<SMTP_PASSWORD>"
        Dim destino As String = c.pMail
        Dim ausunto As String = "Bienvenido a MyOdonto."
        Dim cuerpo As String = "<html> " _
               & "<body><div>" _
               & "<img src=""http://www.valledorit.example/images/logoMyOdonto.png"" width=""443"" height=""69""/></div>" _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Estimado " & c.ToString & ":<br/><br/>Le agradecemos la contratación de <strong>MyOdonto líder en más de 50 paises.</strong></p>" _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Este software le permitirá mejorar y automatizar los procesos en su trabajo diario.</p>" _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Le recordamos que su número de cliente es: <strong>" & c.pNro & "</strong> por favor conserve este número y no se lo revele a nadie, dado que este número lo vincula con su licencia de uso. <br/><p style=""font-family: sans-serif; font-size: 14px;"">En caso de perder este número podrá recuperarlo con su e-mail de registro.</p> " _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Le recordamos que dispone de un soporte técnico las 24hs, los 365 días del año.<br/><br/>" _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Además puede contar con la ayuda en línea por cualquier inquietud.<br/> " _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Web: <a href=""http://www.valledorit.example/adm"" target=""_blank"">www.valledorit.example/adm</a><br/> " _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Usuario: " & c.pMail & " <br/> " _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Password: " & cg.pPass & " <br/> " _
               & "<br/><p style=""font-family: sans-serif; font-size: 14px;"">Su factura ya fué generada, puede abonarla haciendo click en el siguiente enlace:</p><strong> " _
               & "<a href=""http://www.valledorit.example/adm/index.php/invoice/" & f.phash & """>  Factura </a> </strong>" _
               & "<p style=""font-family: sans-serif; font-size: 14px;"">Haga click en el siguiente enlace para visualizar una corta presentación que le enseñará a dar sus primeros pasos en MyOdonto:<br/>" _
               & "<p style=""font-family: sans-serif; font-size: 14px;""><a href=""http://www.valledorit.example/myodonto/primerospasos"" target=""_blank""> Primeros pasos. </a>  <br/>" _
               & "El equipo de valledor | Soluciones IT queda a su entera disposición.</p> " _
                & "<img src=""http://www.valledorit.example/images/logovalledorc.png"" width=""200"" height=""74""/><br/>" _
               & "<div><p style=""font-family: sans-serif; font-size: 12px;""> © 2013 valledor | Soluciones IT. <a href=""http://www.valledorit.example/"" target=""_blank"">www.valledorit.example</a></p></div>" _
               & "</body></html>"
        Dim Host = "valledorit.example"
        Dim UnMail As New Mail(mail, password, destino, ausunto, cuerpo, Host, False)
        FuncionesGestion.AgregarMail(UnMail)
        Return True
    End Function
    ''' <summary>
    ''' Sends one Mail synchronously. UnMail.pMail serves as both the sender address and the
    ''' credential user, pcontraseña is the password, pDestino is the single recipient and pHost is
    ''' the server. An SMTP failure propagates to the caller once the Finally block has disposed the
    ''' client and the message, so True means Send returned.
    ''' </summary>
    Public Function EnviarMail(ByVal UnMail As Mail) As Boolean
        Dim mMensaje As New MailMessage 'Clase mensaje
        Dim mSmtp As SmtpClient 'Cliente SMTP para enviar el correo
        Dim mail As String = UnMail.pMail
        Dim Contraseña As String = UnMail.pcontraseña
        mMensaje.From = New MailAddress(mail) 'Quien lo envia
        mMensaje.To.Add(UnMail.pDestino) 'Destino (puedes añadir más)
        mMensaje.Subject = UnMail.pAsunto 'Titulo del correo
        mMensaje.Body = UnMail.pCuerpo 'Cuerpo del mensaje
        ' The bodies produced by the two builders above are full HTML documents, so without this
        ' flag they would arrive as raw tags.
        mMensaje.IsBodyHtml = True 'Activamos el soporte HTML (si lo deseamos)
        mMensaje.Priority = MailPriority.Normal 'Prioridad (Alta, baja o normal)

        mSmtp = New SmtpClient()
        Try
            mSmtp.Host = UnMail.pHost 'ó p.e: smtp.servidor.com
            mSmtp.Credentials = New NetworkCredential(mail, Contraseña)
            ' With EnableSsl set, SmtpClient upgrades the connection with STARTTLS on its
            ' configured port. A server that does not offer STARTTLS makes Send throw.
            mSmtp.EnableSsl = True
            mSmtp.Send(mMensaje)
        Finally
            mSmtp.Dispose()
            mMensaje.Dispose()
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Both wrappers delegate to a throwaway Plan instance, whose methods read through PPlan.
    ''' </summary>
    Public Function CargarPlansXId(ByVal id As Integer) As Plan
        Dim p As New Plan
        Return p.CargarPlansXId(id)

    End Function

    Public Function CargarPlanes() As System.Collections.ArrayList
        Dim p As New Plan
        Return p.CargarPlanes

    End Function
End Class
