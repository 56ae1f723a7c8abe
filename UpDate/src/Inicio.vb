Imports System.Net
Imports System.IO
Imports MySql.Data.MySqlClient

''' <summary>
''' Public fields carry state between Main, the download loop and the thread that runs the waiting
''' window.
''' </summary>
Module Inicio
    Public Programa As Programa
    Public Exe As String
    ''' <summary>
    ''' Local folder where SW files are downloaded and unzipped. It starts as argument 1, and
    ''' DescargarUpdate points it to CarpetaEXE plus a subprogram name when an update belongs to
    ''' another program.
    ''' </summary>
    Public CarpetaActualizacion As String
    Public NombreBD As String
    Public servidorBD As String
    Public UsuarioBD As String
    Public contraseniaBD As String
    ''' <summary>
    ''' Remote path prefix on the FTP server. The download loop appends /SW/ or /BD/ and the file
    ''' name to it.
    ''' </summary>
    Public carpetaVersion As String
    Public fun As New Funciones
    ''' <summary>
    ''' MostrariImagenes replaces this with the form actually shown, and the download loop writes
    ''' total and fin on it.
    ''' </summary>
    Public iuupdate As New IUUpdate
    Public cliente As Cliente
    Public IdPc As String
    Public yaSeACtualizoBD As Integer
    ''' <summary>
    ''' Keeps the original update folder unchanged, so subprogram folders and the launched
    ''' executable are always built from it.
    ''' </summary>
    Public CarpetaEXE As String
    Dim ProcesoEspera As Threading.Thread
    ''' <summary>
    ''' Set by the window thread once iuupdate refers to the new form, so the main thread never
    ''' writes to the discarded instance.
    ''' </summary>
    Dim FormListo As New Threading.ManualResetEvent(False)

    ''' <summary>
    ''' Expects six arguments in order: program id, update folder, executable name, client code, PC
    ''' id and an integer flag. A missing or non-numeric argument throws and ends in the error box.
    ''' On success, DescargarUpdate ends the process with Environment.Exit(1), so returning 0
    ''' happens only after an exception.
    ''' </summary>
    Function Main(ByVal CmdArgs() As String) As Integer
        Try
            Dim funPrograma As New Funciones
            Dim id, codigoCliente As String
            ' Arguments encode spaces as $, so "Mi$Programa" arrives here as "Mi Programa".
            id = CmdArgs.ElementAt(0).Replace("$", " ")
            Programa = funPrograma.cargarPrograma(CInt(id))
            CarpetaActualizacion = CmdArgs.ElementAt(1).Replace("$", " ")
            Exe = CmdArgs.ElementAt(2).Replace("$", " ")
            codigoCliente = CmdArgs.ElementAt(3).Replace("$", " ")
            IdPc = CmdArgs.ElementAt(4).Replace("$", " ")
            yaSeACtualizoBD = CInt(CmdArgs.ElementAt(5).Replace("$", " "))
            CarpetaEXE = CarpetaActualizacion
            cliente = fun.CargarClientes(codigoCliente)
            ' Blocks until the window thread has published its form, so the download loop writes
            ' to the form that is on screen.
            EjecutarEspera()
            DescargarUpdate()
            ProcesoEspera.Abort()
        Catch ex As Exception
            If ProcesoEspera IsNot Nothing Then ProcesoEspera.Abort()
            MsgBox("Ocurrio un Error al actualizar." + ex.Message, MsgBoxStyle.Critical)
        End Try
        Return 0
    End Function
    Private Sub EjecutarEspera()
        ProcesoEspera = New Threading.Thread(AddressOf MostrariImagenes)
        ProcesoEspera.Start()
        FormListo.WaitOne()
    End Sub


  
    ''' <summary>
    ''' Runs on its own thread, where ShowDialog runs that thread's message loop until the form
    ''' closes. p is assigned before ShowDialog because the form's Load reads p.pNombre.
    ''' </summary>
    Public Sub MostrariImagenes()
        Dim io As New IUUpdate()
        iuupdate = io
        io.p = Programa
        FormListo.Set()
        io.ShowDialog()
    End Sub


    ''' <summary>
    ''' Processes each pending update returned by UltimasActualizacionWEB, then launches the program
    ''' and exits the process. An update is recorded in ACTUALIZACIONES only if every file download,
    ''' unzip and script run for it succeeded. A failure marks that update unrecorded and processing
    ''' continues.
    ''' </summary>
    Public Sub DescargarUpdate()
        Dim actualizaciones As ArrayList = fun.UltimasActualizacionWEB(Programa, cliente.pId, IdPc)
        For Each u As Actualizacion In actualizaciones
            Dim archivosSW As New ArrayList
            Dim archivosBD As New ArrayList
            Dim actualizar = True
            If (u.pTipo = Actualizacion.TODO) Then
                archivosSW = fun.cargarArchivosActulizacionSW(u)
                archivosBD = fun.cargarArchivosActulizacionBD(u)
            ElseIf (u.pTipo = Actualizacion.SW) Then
                archivosSW = fun.cargarArchivosActulizacionSW(u)
            ElseIf (u.pTipo = Actualizacion.BD) Then
                archivosBD = fun.cargarArchivosActulizacionBD(u)
            End If

            ' Example: program "Caja", update "12". A generic update gives "Caja/Updates/12", and
            ' a client-specific one for client "Norte" gives "Caja/Norte/12". For a subprogram
            ' "Stock", the generic path is "Caja/Stock/Updates/12" and files go to
            ' CarpetaEXE\Stock.
            If u.pPrograma.pGenerico Then
                If (u.pPrograma.pId = Programa.pId) Then
                    carpetaVersion = Programa.pNombre + "/" + "Updates" + "/" + u.pNroActualizacion
                Else
                    carpetaVersion = Programa.pNombre + "/" + u.pPrograma.pNombre + "/" + "Updates" + "/" + u.pNroActualizacion
                    CarpetaActualizacion = CarpetaEXE + "\" + u.pPrograma.pNombre
                End If

            Else
                If (u.pPrograma.pId = Programa.pId) Then
                    carpetaVersion = Programa.pNombre + "/" + cliente.pNombre + "/" + u.pNroActualizacion
                Else
                    carpetaVersion = Programa.pNombre + "/" + u.pPrograma.pNombre + "/" + cliente.pNombre + "/" + u.pNroActualizacion
                    CarpetaActualizacion = CarpetaEXE + "\" + u.pPrograma.pNombre
                End If

            End If
            ' Counts SW files downloaded and unzipped successfully for this update. The window
            ' reads it from the other thread.
            iuupdate.total = 0
            For Each archivo As String In archivosSW

                Try

                    ' fin is raised before the last file is fetched. With 3 files, it turns true
                    ' when total reaches 2, which requires both earlier files to have succeeded.
                    If iuupdate.total = (archivosSW.Count - 1) Then
                        iuupdate.fin = True
                    End If

                    ' The zip is saved inside the target folder and extracted into that same
                    ' folder.
                    DescargarArchivo(CarpetaActualizacion + "\" + archivo, carpetaVersion + "/SW/" + archivo, My.Settings.ServidorFTP, "actualizaciones@ralrevia.example", "CONTRASENIA_FTP")

                    Dim zip4 As New ZipUtil()
                    zip4.Descomprimir(CarpetaActualizacion, (CarpetaActualizacion + "\" + archivo), True, False)
                    iuupdate.total = iuupdate.total + 1
                Catch ex As Exception
                    ' Exactly one retry. If the second attempt also fails, the file is skipped and
                    ' the update is left unrecorded.
                    Try
                        DescargarArchivo(CarpetaActualizacion + "\" + archivo, carpetaVersion + "/SW/" + archivo, My.Settings.ServidorFTP, "actualizaciones@ralrevia.example", "CONTRASENIA_FTP")

                        Dim zip4 As New ZipUtil()
                        zip4.Descomprimir(CarpetaActualizacion, (CarpetaActualizacion + "\" + archivo), True, False)

                        iuupdate.total = iuupdate.total + 1
                    Catch exc As Exception
                        actualizar = False
                    End Try
                End Try
            Next
            ' Database scripts run only when fun.actualizarBD returns True for this update's id
            ' and number.
            If fun.actualizarBD(u.pIdActualizacion, u.pNroActualizacion) Then
                For Each archivos As String In archivosBD
                    Try
                        ' Each script is downloaded to the startup folder, split into statements
                        ' and run, then deleted. PPersiste opens a separate connection per
                        ' statement without a transaction, so statements run before a failure stay
                        ' applied.
                        DescargarArchivo(Application.StartupPath + "\" + archivos, carpetaVersion + "/BD/" + archivos, My.Settings.ServidorFTP, "actualizaciones@ralrevia.example", "CONTRASENIA_FTP")


                        Dim contents As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath + "\" + archivos)
                        iuupdate.fin = True
                        For Each sqL As String In DividirSentencias(contents)
                            PPersiste.EjecutarNonQuery(sqL)
                        Next
                        File.Delete(Application.StartupPath + "\" + archivos.ToString)
                    Catch ex As Exception
                        MsgBox("Ocurrio un error al actualizar la Base de Datos, Comuniquese con las oficinas de Pelravel" + vbCrLf + ex.Message, MsgBoxStyle.Information)
                        actualizar = False
                    End Try
                Next
            End If
            If (actualizar) Then
                ' Id_Subprograma is stored as 0 for updates of the main program, and as the
                ' subprogram's id otherwise.
                Dim pr As Integer = 0
                If Not Programa.pId = u.pPrograma.pId Then
                    pr = u.pPrograma.pId
                End If
                Dim sql As String = "Insert into ACTUALIZACIONES (id_Actualizacion , nro_Actualizacion, IdPc, Id_Subprograma) Values (@idActualizacion, @nroActualizacion, @idPc, @idSubprograma)"
                PPersiste.EjecutarNonQuery(sql, New MySqlParameter("@idActualizacion", u.pIdActualizacion), New MySqlParameter("@nroActualizacion", u.pNroActualizacion), New MySqlParameter("@idPc", IdPc), New MySqlParameter("@idSubprograma", pr))
            End If

        Next
        ' Launches from CarpetaEXE, because CarpetaActualizacion may have been redirected to a
        ' subprogram folder.
        Dim startInfo As New ProcessStartInfo(IO.Path.Combine(CarpetaEXE, Exe))
        Diagnostics.Process.Start(startInfo)
        ' The window is disposed on its own thread first: under Mono, ending the process with it open
        ' sometimes fails in a finalizer (exit code 255 instead of 1).
        If iuupdate.IsHandleCreated Then iuupdate.Invoke(New MethodInvoker(AddressOf iuupdate.Dispose))
        ' Ends every thread, including the window thread, so no code in Main after DescargarUpdate
        ' runs on success.
        Environment.Exit(1)
    End Sub
    ''' <summary>
    ''' Splits a script on semicolons that lie outside quotes. comilla holds the open quote
    ''' character, with ChrW(0) meaning none. Inside quotes, a backslash copies the next character
    ''' as is, so \' does not close a string. Empty pieces are dropped and text after the last
    ''' semicolon is kept. For example, "INSERT INTO t VALUES ('a;b'); SELECT 1" gives "INSERT INTO
    ''' t VALUES ('a;b')" and " SELECT 1", with its leading space untrimmed.
    ''' </summary>
    Private Function DividirSentencias(texto As String) As System.Collections.Generic.List(Of String)
        Dim lista As New System.Collections.Generic.List(Of String)
        Dim actual As New System.Text.StringBuilder()
        Dim comilla As Char = ChrW(0)
        Dim i As Integer = 0
        While i < texto.Length
            Dim c As Char = texto(i)
            actual.Append(c)
            If comilla <> ChrW(0) Then
                If c = "\"c AndAlso i + 1 < texto.Length Then
                    i += 1
                    actual.Append(texto(i))
                ElseIf c = comilla Then
                    comilla = ChrW(0)
                End If
            ElseIf c = "'"c OrElse c = """"c OrElse c = "`"c Then
                comilla = c
            ElseIf c = ";"c Then
                ' Removes the semicolon just appended, so it is not sent as part of the statement.
                actual.Length -= 1
                If actual.ToString().Trim() <> "" Then lista.Add(actual.ToString())
                actual.Clear()
            End If
            i += 1
        End While
        If actual.ToString().Trim() <> "" Then lista.Add(actual.ToString())
        Return lista
    End Function
    ''' <summary>
    ''' Builds the URL by plain concatenation, so host must end with "/" for relative paths such as
    ''' "Caja/Updates/12/SW/x.zip". FileMode.Create overwrites any existing file. Data is copied in
    ''' 2048-byte chunks until Read returns 0. Any FTP or file error propagates as an exception, and
    ''' the function returns True otherwise.
    ''' </summary>
    Public Function DescargarArchivo(localFile As String, remoteFile As String, host As String, username As String, password As String) As Object
        Dim path As String = (host + remoteFile)
        Dim request As FtpWebRequest = WebRequest.Create(path)
        request.Credentials = New NetworkCredential(username, password)
        request.KeepAlive = False
        request.UseBinary = True
        request.Method = WebRequestMethods.Ftp.DownloadFile

        Using response As FtpWebResponse = request.GetResponse()
            Using responseStream As Stream = response.GetResponseStream()
                Using fs As New FileStream(localFile, FileMode.Create)
                    Dim buffer As Byte() = New Byte(2047) {}
                    Dim readCount As Integer = 0
                    Do
                        readCount = responseStream.Read(buffer, 0, buffer.Length)
                        fs.Write(buffer, 0, readCount)
                    Loop While readCount <> 0
                    responseStream.Close()
                    fs.Flush()
                    fs.Close()
                End Using
                responseStream.Close()
            End Using
            response.Close()
        End Using
        Return True
    End Function
End Module
