Imports System.IO

Public Class IUExprotarExcel
    Public Shared ENERO As String = "Enero"
    Public Shared FEBRERO As String = "Febrero"
    Public Shared MARZO As String = "Marzo"
    Public Shared ABRIL As String = "Abril"
    Public Shared MAYO As String = "Mayo"
    Public Shared JUNIO As String = "Junio"
    Public Shared JULIO As String = "Julio"
    Public Shared AGOSTO As String = "Agosto"
    Public Shared SEPTIEMBRE As String = "Septiembre"
    Public Shared OCTUBRE As String = "Octubre"
    Public Shared NOVIEMBRE As String = "Noviembre"
    Public Shared DICIEMBRE As String = "Diciembre"

    Private Sub IUExprotarExcel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarDatosCaja()
        CargarOdontologos()
    End Sub

    Sub CargarOdontologos()
        Try
            cboOdontologos.Items.Clear()
            cboOdontologos.Items.AddRange(Servicios.Fachada.instancia.CargarOdontologos().ToArray)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnDescargarEjemplo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDescargarEjemplo.Click
        Try

            Dim rutaDescarga As String = ""

            With SaveFileDialog1

                .Title = "Guardar Excel como"
                .InitialDirectory = "c:\"
                .Filter = "xls files (*.xlsx)|*.xlsx"
                .FilterIndex = 2
                .RestoreDirectory = True
                .FileName = "Excel de ejemplo"

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    rutaDescarga = SaveFileDialog1.FileName
                Else
                    Exit Sub
                End If

            End With


            '''Generación del archivo-''''
            Dim excelPackge As New OfficeOpenXml.ExcelPackage(New FileInfo(rutaDescarga))

            Dim excelWorksheet = excelPackge.Workbook.Worksheets.Add("Hoja1")

            excelWorksheet.Cells("A1").Value = "Nombre"
            excelWorksheet.Cells("B1").Value = "Apellido"
            excelWorksheet.Cells("C1").Value = "Documento"
            excelWorksheet.Cells("D1").Value = "Teléfono"
            excelWorksheet.Cells("E1").Value = "Celular"
            excelWorksheet.Cells("F1").Value = "Dirección"
            excelWorksheet.Cells("G1").Value = "Mail"
            excelWorksheet.Cells("H1").Value = "F.Nac"

            excelPackge.Save()
            MsgBox("Archivo generado en " & rutaDescarga, MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try


    End Sub

    Private Sub btnExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportar.Click
        If MsgBox("Esta operación puede demorar varios minutos. ¿Desea continuar con la operación?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then
            If optExportarPacientes.Checked = True Then
                exportarPacientes()
            ElseIf optExportarTratamientosCuentaCorriente.Checked = True Then
                exportarTratamientosYCuentaCorrienteDelPaciente()
            ElseIf optExportarAgenda.Checked = True Then
                exportarAgenda()
            ElseIf optExportarCaja.Checked = True Then
                exportarCaja()
            ElseIf optExportarDirectorio.Checked = True Then
                exportarDirectorio()
            End If

        End If
    End Sub

    Sub exportarPacientes()

        Try

            Dim rutaDescarga As String = ""

            With SaveFileDialog1

                .Title = "Guardar Excel como"
                .InitialDirectory = "c:\"
                .Filter = "xls files (*.xlsx)|*.xlsx"
                .FilterIndex = 2
                .RestoreDirectory = True
                .FileName = "Información de paciente"

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    rutaDescarga = SaveFileDialog1.FileName
                Else
                    Exit Sub
                End If

            End With

            Cursor = Cursors.WaitCursor

            Dim listaPacientes = Servicios.Fachada.instancia.CargarPacientes()
            Dim listaOdontologos = Servicios.Fachada.instancia.CargarOdontologos()

            Dim listaConvenios = Servicios.Fachada.instancia.CargarConvenios()

            '''Generación del archivo-''''
            Dim excelPackge As New OfficeOpenXml.ExcelPackage(New FileInfo(rutaDescarga))

            Dim excelWorksheet = excelPackge.Workbook.Worksheets.Add("Hoja1")

            excelWorksheet.Cells("A1").Value = "Nombre"
            excelWorksheet.Cells("B1").Value = "Apellido"
            excelWorksheet.Cells("C1").Value = "Documento"
            excelWorksheet.Cells("D1").Value = "Teléfono"
            excelWorksheet.Cells("E1").Value = "Celular"
            excelWorksheet.Cells("F1").Value = "Dirección"
            excelWorksheet.Cells("G1").Value = "Mail"
            excelWorksheet.Cells("H1").Value = "F.Nac"
            excelWorksheet.Cells("I1").Value = "Convenio"
            excelWorksheet.Cells("J1").Value = "Odontólogo"
            excelWorksheet.Cells("K1").Value = "NªRX"
            excelWorksheet.Cells("L1").Value = "Pin"
            excelWorksheet.Cells("M1").Value = "Alteraciones sistemicas"
            excelWorksheet.Cells("N1").Value = "Toma medicamentos"
            excelWorksheet.Cells("O1").Value = "Alteraciones musculares "
            excelWorksheet.Cells("P1").Value = "Alteraciones articulares"
            excelWorksheet.Cells("Q1").Value = "Estado oclusión"
            excelWorksheet.Cells("R1").Value = "Prótesis"
            excelWorksheet.Cells("S1").Value = "Estado gingivo periodontal"
            excelWorksheet.Cells("T1").Value = "Examen extrabucal"

            excelWorksheet.Cells("A1").Style.Font.Bold = True
            excelWorksheet.Cells("B1").Style.Font.Bold = True
            excelWorksheet.Cells("C1").Style.Font.Bold = True
            excelWorksheet.Cells("D1").Style.Font.Bold = True
            excelWorksheet.Cells("E1").Style.Font.Bold = True
            excelWorksheet.Cells("F1").Style.Font.Bold = True
            excelWorksheet.Cells("G1").Style.Font.Bold = True
            excelWorksheet.Cells("H1").Style.Font.Bold = True
            excelWorksheet.Cells("I1").Style.Font.Bold = True
            excelWorksheet.Cells("J1").Style.Font.Bold = True
            excelWorksheet.Cells("K1").Style.Font.Bold = True
            excelWorksheet.Cells("L1").Style.Font.Bold = True
            excelWorksheet.Cells("M1").Style.Font.Bold = True
            excelWorksheet.Cells("N1").Style.Font.Bold = True
            excelWorksheet.Cells("O1").Style.Font.Bold = True
            excelWorksheet.Cells("P1").Style.Font.Bold = True
            excelWorksheet.Cells("Q1").Style.Font.Bold = True
            excelWorksheet.Cells("R1").Style.Font.Bold = True
            excelWorksheet.Cells("S1").Style.Font.Bold = True
            excelWorksheet.Cells("T1").Style.Font.Bold = True

            Dim cont As Integer = 2


            Dim unPaciente As Dominio.Paciente

            For Each unPaciente In listaPacientes

                unPaciente.PUnConvenio = getConvenioXId(unPaciente.PUnConvenio.PIdConvenio, listaConvenios)
                unPaciente.PUnOdontologo = getOdontologoXId(unPaciente.PUnOdontologo.PIdOdontologo, listaOdontologos)

                excelWorksheet.Cells("A" & cont).Value = unPaciente.PNombre
                excelWorksheet.Cells("B" & cont).Value = unPaciente.PApellido
                excelWorksheet.Cells("C" & cont).Value = unPaciente.PCi
                excelWorksheet.Cells("D" & cont).Value = unPaciente.PTelefono
                excelWorksheet.Cells("E" & cont).Value = unPaciente.PCelular
                excelWorksheet.Cells("F" & cont).Value = unPaciente.PDireccion
                excelWorksheet.Cells("G" & cont).Value = unPaciente.PMail
                excelWorksheet.Cells("H" & cont).Value = unPaciente.PFechaNac.ToShortDateString
                excelWorksheet.Cells("I" & cont).Value = unPaciente.PUnConvenio.PNombre
                excelWorksheet.Cells("J" & cont).Value = unPaciente.PUnOdontologo.PNombre
                excelWorksheet.Cells("K" & cont).Value = unPaciente.PFichaRX
                excelWorksheet.Cells("L" & cont).Value = unPaciente.PPin
                excelWorksheet.Cells("M" & cont).Value = unPaciente.PAlteracionesSistemicas
                excelWorksheet.Cells("N" & cont).Value = unPaciente.PTomaMedicamentosr
                excelWorksheet.Cells("O" & cont).Value = unPaciente.PAlteracionesMusculares
                excelWorksheet.Cells("P" & cont).Value = unPaciente.PAlteracionesArticulares
                excelWorksheet.Cells("Q" & cont).Value = unPaciente.PEstadoOclusion
                excelWorksheet.Cells("R" & cont).Value = unPaciente.PProtesis
                excelWorksheet.Cells("S" & cont).Value = unPaciente.PEstadoGingivoPeriodonta
                excelWorksheet.Cells("T" & cont).Value = unPaciente.PExamenExtrabucal

                cont += 1

            Next

            excelPackge.Save()
            Cursor = Cursors.Default
            MsgBox("Archivo generado en " & rutaDescarga, MsgBoxStyle.Information)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try


    End Sub

    Sub exportarDirectorio()
        Try

            Dim rutaDescarga As String = ""

            With SaveFileDialog1

                .Title = "Guardar Excel como"
                .InitialDirectory = "c:\"
                .Filter = "xls files (*.xlsx)|*.xlsx"
                .FilterIndex = 2
                .RestoreDirectory = True
                .FileName = "Directorio de contactos"

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    rutaDescarga = SaveFileDialog1.FileName
                Else
                    Exit Sub
                End If

            End With

            Cursor = Cursors.WaitCursor

            Dim listaContactos = Servicios.Fachada.instancia.CargarContactos()

            '''Generación del archivo-''''
            Dim excelPackge As New OfficeOpenXml.ExcelPackage(New FileInfo(rutaDescarga))

            Dim excelWorksheet = excelPackge.Workbook.Worksheets.Add("Hoja1")

            excelWorksheet.Cells("A1").Value = "Nombre"
            excelWorksheet.Cells("B1").Value = "Teléfono"
            excelWorksheet.Cells("C1").Value = "Categoria"
            excelWorksheet.Cells("D1").Value = "Dirección"
            excelWorksheet.Cells("E1").Value = "Fax"
            excelWorksheet.Cells("F1").Value = "Mail"
            excelWorksheet.Cells("G1").Value = "Pagina web"

            excelWorksheet.Cells("A1").Style.Font.Bold = True
            excelWorksheet.Cells("B1").Style.Font.Bold = True
            excelWorksheet.Cells("C1").Style.Font.Bold = True
            excelWorksheet.Cells("D1").Style.Font.Bold = True
            excelWorksheet.Cells("E1").Style.Font.Bold = True
            excelWorksheet.Cells("F1").Style.Font.Bold = True
            excelWorksheet.Cells("G1").Style.Font.Bold = True

            Dim cont As Integer = 2

            Dim unContacto As Dominio.Contacto

            For Each unContacto In listaContactos

                excelWorksheet.Cells("A" & cont).Value = unContacto.PNombre
                excelWorksheet.Cells("B" & cont).Value = unContacto.PTelefono
                excelWorksheet.Cells("C" & cont).Value = unContacto.PCategoria
                excelWorksheet.Cells("D" & cont).Value = unContacto.PDireccion
                excelWorksheet.Cells("E" & cont).Value = unContacto.PFax
                excelWorksheet.Cells("F" & cont).Value = unContacto.PMail
                excelWorksheet.Cells("G" & cont).Value = unContacto.PPaginaWeb

                cont += 1

            Next

            excelPackge.Save()
            Cursor = Cursors.Default
            MsgBox("Archivo generado en " & rutaDescarga, MsgBoxStyle.Information)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Function getConvenioXId(ByVal IdConvenio As Integer, ByVal listaConvenios As System.Collections.ArrayList) As Dominio.Convenio
        For Each unConvenio As Dominio.Convenio In listaConvenios
            If unConvenio.PIdConvenio = IdConvenio Then
                Return unConvenio
            End If
        Next
        Return Nothing
    End Function

    Public Function getOdontologoXId(ByVal IdOdontologo As Integer, ByVal listaOdontologo As ArrayList) As Dominio.Odontologo
        For Each unOdontologo As Dominio.Odontologo In listaOdontologo
            If unOdontologo.PIdOdontologo = IdOdontologo Then
                Return unOdontologo
            End If
        Next
        Return Nothing
    End Function

    Sub exportarTratamientosYCuentaCorrienteDelPaciente()

        Try

            Dim rutaDescarga As String = ""

            With SaveFileDialog1

                .Title = "Guardar Excel como"
                .InitialDirectory = "c:\"
                .Filter = "xls files (*.xlsx)|*.xlsx"
                .FilterIndex = 2
                .RestoreDirectory = True
                .FileName = "Información de tratamientos y cuenta corriente"

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    rutaDescarga = SaveFileDialog1.FileName
                Else
                    Exit Sub
                End If

            End With

            Cursor = Cursors.WaitCursor

            Dim listaMonedas = Servicios.Fachada.instancia.CargarMonedas()

            Dim simboloMoneda1 As String = CType(listaMonedas.Item(0), Dominio.Moneda).PSimbolo
            Dim simboloMoneda2 As String = CType(listaMonedas.Item(1), Dominio.Moneda).PSimbolo


            Dim listaPacientes = Servicios.Fachada.instancia.CargarPacientes()

            '''Generación del archivo-''''
            Dim excelPackge As New OfficeOpenXml.ExcelPackage(New FileInfo(rutaDescarga))

            Dim excelWorksheet = excelPackge.Workbook.Worksheets.Add("Hoja1")


            Dim cont As Integer = 1


            Dim unPaciente As Dominio.Paciente
            For Each unPaciente In listaPacientes


                Dim unaCuentaCorriente = Servicios.Fachada.instancia.CargarCuentaCorrienteXPaciente(unPaciente)

                If Not unaCuentaCorriente Is Nothing Then

                    unaCuentaCorriente.PMovimientos = Servicios.Fachada.instancia.CargarMovimientosXCuentaCorriente(unaCuentaCorriente)

                    Dim moneda = New Dominio.Moneda()
                    Dim moneda2 = New Dominio.Moneda()

                    moneda.PIdMoneda = 1 'PESO
                    moneda2.PIdMoneda = 2 'DOLAR

                    excelWorksheet.Cells("A" & cont).Value = unPaciente.PNombre & " " & unPaciente.PApellido & " " & unPaciente.PCi
                    excelWorksheet.Cells("A" & cont).Style.Font.Bold = True
                    cont = cont + 1

                    excelWorksheet.Cells("A" & cont).Value = "Saldo " & simboloMoneda1 & " " & unaCuentaCorriente.GetSaldo(moneda).ToString("##,##0.00")

                    excelWorksheet.Cells("A" & cont).Style.Font.Bold = True
                    cont = cont + 1

                    excelWorksheet.Cells("A" & cont).Value = "Saldo " & simboloMoneda2 & " " & unaCuentaCorriente.GetSaldo(moneda2).ToString("##,##0.00")

                    excelWorksheet.Cells("A" & cont).Style.Font.Bold = True
                    cont = cont + 2

                    excelWorksheet.Cells("B" & cont).Value = "Descripción"
                    excelWorksheet.Cells("C" & cont).Value = "Fecha"
                    excelWorksheet.Cells("D" & cont).Value = "Debe " & simboloMoneda1
                    excelWorksheet.Cells("E" & cont).Value = "Haber " & simboloMoneda1
                    excelWorksheet.Cells("F" & cont).Value = "Saldo " & simboloMoneda1
                    excelWorksheet.Cells("G" & cont).Value = "Debe " & simboloMoneda2
                    excelWorksheet.Cells("H" & cont).Value = "Haber " & simboloMoneda2
                    excelWorksheet.Cells("I" & cont).Value = "Saldo " & simboloMoneda2

                    excelWorksheet.Cells("B" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("C" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("D" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("E" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("F" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("G" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("H" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("I" & cont).Style.Font.Bold = True

                    cont = cont + 1

                    Dim saldoMoneda2 As Decimal = 0
                    Dim saldoMoneda1 As Decimal = 0

                    For Each unMovimientoPaciente As Dominio.Movimiento In unaCuentaCorriente.PMovimientos

                        Dim debe As String = ""
                        Dim haber As String = ""

                        If unMovimientoPaciente.PIdMovimiento <> 0 Then

                            If unMovimientoPaciente.PDebe > 0 Then
                                debe = unMovimientoPaciente.PDebe.ToString()
                            End If

                            If unMovimientoPaciente.PHaber > 0 Then
                                haber = unMovimientoPaciente.PHaber.ToString()
                            End If

                        End If

                        If unMovimientoPaciente.PUnaMoneda.PIdMoneda = moneda.PIdMoneda Then 'PESOS

                            saldoMoneda2 += unMovimientoPaciente.GetSaldo()

                            excelWorksheet.Cells("B" & cont).Value = unMovimientoPaciente.PDescripcion.Trim()
                            excelWorksheet.Cells("C" & cont).Value = unMovimientoPaciente.PFecha.ToShortDateString()

                            excelWorksheet.Cells("D" & cont).Value = debe
                            excelWorksheet.Cells("E" & cont).Value = haber
                            excelWorksheet.Cells("F" & cont).Value = saldoMoneda2

                            excelWorksheet.Cells("G" & cont).Value = ""
                            excelWorksheet.Cells("H" & cont).Value = ""
                            excelWorksheet.Cells("I" & cont).Value = ""

                        ElseIf unMovimientoPaciente.PUnaMoneda.PIdMoneda = moneda2.PIdMoneda Then 'DOLARES

                            saldoMoneda1 += unMovimientoPaciente.GetSaldo()

                            excelWorksheet.Cells("B" & cont).Value = unMovimientoPaciente.PDescripcion.Trim()
                            excelWorksheet.Cells("C" & cont).Value = unMovimientoPaciente.PFecha.ToShortDateString()

                            excelWorksheet.Cells("D" & cont).Value = ""
                            excelWorksheet.Cells("E" & cont).Value = ""
                            excelWorksheet.Cells("F" & cont).Value = ""

                            excelWorksheet.Cells("G" & cont).Value = debe
                            excelWorksheet.Cells("H" & cont).Value = haber
                            excelWorksheet.Cells("I" & cont).Value = saldoMoneda1
                        End If

                        cont = cont + 1

                    Next

                    cont = cont + 2

                End If

            Next

            excelPackge.Save()
            Cursor = Cursors.Default
            MsgBox("Archivo generado en " & rutaDescarga, MsgBoxStyle.Information)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Sub exportarAgenda()
        Try

            Dim rutaDescarga As String = ""

            With SaveFileDialog1

                .Title = "Guardar Excel como"
                .InitialDirectory = "c:\"
                .Filter = "xls files (*.xlsx)|*.xlsx"
                .FilterIndex = 2
                .RestoreDirectory = True
                .FileName = "Información de la agenda"

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    rutaDescarga = SaveFileDialog1.FileName
                Else
                    Exit Sub
                End If

            End With

            Cursor = Cursors.WaitCursor

            Dim listaOdontologos = Servicios.Fachada.instancia.CargarOdontologos()

            '''Generación del archivo-''''
            Dim excelPackge As New OfficeOpenXml.ExcelPackage(New FileInfo(rutaDescarga))

            Dim excelWorksheet = excelPackge.Workbook.Worksheets.Add("Hoja1")

            Dim cont As Integer = 1


            Dim unOdontologo As Dominio.Odontologo

            For Each unOdontologo In listaOdontologos

                cont = cont + 1

                excelWorksheet.Cells("A" & cont).Value = "Odontologo: "
                excelWorksheet.Cells("B" & cont).Value = unOdontologo.ToString()

                excelWorksheet.Cells("A" & cont).Style.Font.Bold = True
                excelWorksheet.Cells("B" & cont).Style.Font.Bold = True

                Dim ultimaFecha As Date = New Date

                Dim objeto = Servicios.Fachada.instancia.CargarCitasXOdontologoXFechaParaExportar(unOdontologo, Date.Today, Date.Today.AddDays(Convert.ToDouble(txtCantidadDias.Value)))
                Dim listaCitasOdontologo = Servicios.Fachada.instancia.CargarCitasPacientesPorListaDeCitas(objeto)
                Dim listaPacientes = Servicios.Fachada.instancia.CargarPacientes()

                For Each cita As Dominio.Cita In objeto
                    cont = cont + 1
                    Dim Fecha As Date = cita.PFecha

                    If Fecha <> ultimaFecha Then
                        cont = cont + 1
                        excelWorksheet.Cells("A" & cont).Value = "FECHA: " & Fecha
                        excelWorksheet.Cells("A" & cont).Style.Font.Bold = True
                        ultimaFecha = Fecha
                        cont = cont + 1
                    End If


                    excelWorksheet.Cells("A" & cont).Value = cita.PHoraDesde & " - " & cita.PHoraHasta

                    Dim unPaciente = Servicios.Fachada.instancia.BuscarPaciente(cita.PIdCita, listaCitasOdontologo, listaPacientes)
                    If Not unPaciente Is Nothing Then
                        excelWorksheet.Cells("B" & cont).Value = unPaciente.ToString()
                    End If


                    excelWorksheet.Cells("C" & cont).Value = cita.PObservaciones

                Next

                cont = cont + 1

            Next

            excelPackge.Save()
            Cursor = Cursors.Default
            MsgBox("Archivo generado en " & rutaDescarga, MsgBoxStyle.Information)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Sub cargarDatosCaja()

        For a As Integer = 2012 To 2050
            cboAño.Items.Add(a)
        Next

        cboMes.Items.Add(ENERO)
        cboMes.Items.Add(FEBRERO)
        cboMes.Items.Add(MARZO)
        cboMes.Items.Add(ABRIL)
        cboMes.Items.Add(MAYO)
        cboMes.Items.Add(JUNIO)
        cboMes.Items.Add(JULIO)
        cboMes.Items.Add(AGOSTO)
        cboMes.Items.Add(SEPTIEMBRE)
        cboMes.Items.Add(OCTUBRE)
        cboMes.Items.Add(NOVIEMBRE)
        cboMes.Items.Add(DICIEMBRE)


        If Date.Today.Month = 1 Then
            cboMes.Text = ENERO
        ElseIf Date.Today.Month = 2 Then
            cboMes.Text = FEBRERO
        ElseIf Date.Today.Month = 3 Then
            cboMes.Text = MARZO
        ElseIf Date.Today.Month = 4 Then
            cboMes.Text = ABRIL
        ElseIf Date.Today.Month = 5 Then
            cboMes.Text = MAYO
        ElseIf Date.Today.Month = 6 Then
            cboMes.Text = JUNIO
        ElseIf Date.Today.Month = 7 Then
            cboMes.Text = JULIO
        ElseIf Date.Today.Month = 8 Then
            cboMes.Text = AGOSTO
        ElseIf Date.Today.Month = 9 Then
            cboMes.Text = SEPTIEMBRE
        ElseIf Date.Today.Month = 10 Then
            cboMes.Text = OCTUBRE
        ElseIf Date.Today.Month = 11 Then
            cboMes.Text = NOVIEMBRE
        ElseIf Date.Today.Month = 12 Then
            cboMes.Text = DICIEMBRE
        End If

        cboAño.Text = Date.Today.Year
    End Sub

    Function getNumeroMesXStrMes(ByVal mes As String) As Integer
        If mes = ENERO Then
            Return 1
        ElseIf mes = FEBRERO Then
            Return 2
        ElseIf mes = MARZO Then
            Return 3
        ElseIf mes = ABRIL Then
            Return 4
        ElseIf mes = MAYO Then
            Return 5
        ElseIf mes = JUNIO Then
            Return 6
        ElseIf mes = JULIO Then
            Return 7
        ElseIf mes = AGOSTO Then
            Return 8
        ElseIf mes = SEPTIEMBRE Then
            Return 9
        ElseIf mes = OCTUBRE Then
            Return 10
        ElseIf mes = NOVIEMBRE Then
            Return 11
        ElseIf mes = DICIEMBRE Then
            Return 12
        End If
    End Function

    Public Function getEspecialidadXid(ByVal id As Integer, ByVal listaEspecialidades As ArrayList) As Dominio.Especialidad
        For Each unaEspecialdiad As Dominio.Especialidad In listaEspecialidades
            If unaEspecialdiad.PIdEspecialidad = id Then
                Return unaEspecialdiad
            End If
        Next
        Return Nothing
    End Function

    Sub exportarCaja()

        Try

            Dim rutaDescarga As String = ""

            With SaveFileDialog1

                .Title = "Guardar Excel como"
                .InitialDirectory = "c:\"
                .Filter = "xls files (*.xlsx)|*.xlsx"
                .FilterIndex = 2
                .RestoreDirectory = True
                .FileName = "Información de la caja " & cboMes.Text & " " & cboAño.Text

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    rutaDescarga = SaveFileDialog1.FileName
                Else
                    Exit Sub
                End If

            End With

            Cursor = Cursors.WaitCursor

            Dim listaMonedas = Servicios.Fachada.instancia.CargarMonedas()

            Dim simboloMoneda1 As String = CType(listaMonedas.Item(0), Dominio.Moneda).PSimbolo
            Dim simboloMoneda2 As String = CType(listaMonedas.Item(1), Dominio.Moneda).PSimbolo

            Dim listaOdontologos = Servicios.Fachada.instancia.CargarOdontologos()

            Dim listaEspecialidades = Servicios.Fachada.instancia.CargarEspecialidades()

            Dim moneda = New Dominio.Moneda()
            Dim moneda2 = New Dominio.Moneda()

            moneda.PIdMoneda = 1 'PESO
            moneda2.PIdMoneda = 2 'DOLAR

            '''Generación del archivo-''''
            Dim excelPackge As New OfficeOpenXml.ExcelPackage(New FileInfo(rutaDescarga))

            Dim excelWorksheet = excelPackge.Workbook.Worksheets.Add("Hoja1")


            Dim cont As Integer = 1

            Dim unOdontologo As Dominio.Odontologo
            For Each unOdontologo In listaOdontologos

                Dim unaCaja = Servicios.Fachada.instancia.CargarCajaXMesAño(getNumeroMesXStrMes(cboMes.Text), CInt(cboAño.Text), unOdontologo)
                excelWorksheet.Cells("A" & cont).Value = "Caja de " & unOdontologo.PApellido & " " & unOdontologo.PNombre & " " & cboMes.Text & " " & cboAño.Text
                excelWorksheet.Cells("A" & cont).Style.Font.Bold = True
                If Not unaCaja Is Nothing Then

                    unaCaja.PCajaMovimientos = Servicios.Fachada.instancia.CargarCajaMovimientosXCaja(unaCaja)

                    cont = cont + 1

                    If unaCaja.PEstado = Dominio.Caja.ABIERTA Then
                        excelWorksheet.Cells("A" & cont).Value = Dominio.Caja.ABIERTA
                    ElseIf unaCaja.PEstado = Dominio.Caja.CERRADA Then
                        excelWorksheet.Cells("A" & cont).Value = Dominio.Caja.CERRADA
                    End If

                    cont = cont + 1

                    excelWorksheet.Cells("A" & cont).Value = "Caja " & simboloMoneda1 & " " & unaCaja.GetTotal(moneda).ToString("##,##0.00")

                    excelWorksheet.Cells("A" & cont).Style.Font.Bold = True
                    cont = cont + 1

                    excelWorksheet.Cells("A" & cont).Value = "Caja " & simboloMoneda2 & " " & unaCaja.GetTotal(moneda2).ToString("##,##0.00")

                    excelWorksheet.Cells("A" & cont).Style.Font.Bold = True
                    cont = cont + 2

                    excelWorksheet.Cells("B" & cont).Value = "Tipo Mov."
                    excelWorksheet.Cells("C" & cont).Value = "Concepto"
                    excelWorksheet.Cells("D" & cont).Value = "Fecha"
                    excelWorksheet.Cells("E" & cont).Value = "Especialidad"

                    excelWorksheet.Cells("F" & cont).Value = "Ingresos " & simboloMoneda1
                    excelWorksheet.Cells("G" & cont).Value = "Salidas " & simboloMoneda1
                    excelWorksheet.Cells("H" & cont).Value = "Saldo " & simboloMoneda1

                    excelWorksheet.Cells("I" & cont).Value = "Ingresos " & simboloMoneda2
                    excelWorksheet.Cells("J" & cont).Value = "Salidas " & simboloMoneda2
                    excelWorksheet.Cells("K" & cont).Value = "Saldo " & simboloMoneda2

                    excelWorksheet.Cells("B" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("C" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("D" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("E" & cont).Style.Font.Bold = True

                    excelWorksheet.Cells("F" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("G" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("H" & cont).Style.Font.Bold = True

                    excelWorksheet.Cells("I" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("J" & cont).Style.Font.Bold = True
                    excelWorksheet.Cells("K" & cont).Style.Font.Bold = True

                    cont = cont + 1

                    Dim saldoMoneda2 As Decimal = 0 'PESOS
                    Dim saldoMoneda1 As Decimal = 0 'DOLAR

                    For Each unoMovimiento As Dominio.CajaMovimiento In unaCaja.PCajaMovimientos

                        Dim ingreso As String = ""
                        Dim egreso As String = ""

                        If unoMovimiento.PUnaMoneda.PIdMoneda = moneda.PIdMoneda Then 'PESOS
                            'le puse constante a los tipos de movimientos
                            If unoMovimiento.PTipoMovimiento = Dominio.CajaMovimiento.INGRESO Then
                                saldoMoneda2 += unoMovimiento.PMonto
                                excelWorksheet.Cells("B" & cont).Value = unoMovimiento.PTipoMovimiento
                                excelWorksheet.Cells("C" & cont).Value = unoMovimiento.PConcepto
                                excelWorksheet.Cells("D" & cont).Value = unoMovimiento.PFecha.ToShortDateString()
                                excelWorksheet.Cells("E" & cont).Value = getEspecialidadXid(unoMovimiento.PUnaEspecialidad.PIdEspecialidad, listaEspecialidades).PNombre

                                excelWorksheet.Cells("F" & cont).Value = unoMovimiento.PMonto 'INGRESO 
                                excelWorksheet.Cells("G" & cont).Value = "" 'SALIDA

                                excelWorksheet.Cells("H" & cont).Value = saldoMoneda2 'SALDO 

                                excelWorksheet.Cells("I" & cont).Value = ""  'INGRESO
                                excelWorksheet.Cells("J" & cont).Value = "" 'SALIDA
                                excelWorksheet.Cells("K" & cont).Value = "" 'SALDO

                            ElseIf unoMovimiento.PTipoMovimiento = Dominio.CajaMovimiento.EGRESO Then

                                saldoMoneda2 -= unoMovimiento.PMonto

                                excelWorksheet.Cells("B" & cont).Value = unoMovimiento.PTipoMovimiento
                                excelWorksheet.Cells("C" & cont).Value = unoMovimiento.PConcepto
                                excelWorksheet.Cells("D" & cont).Value = unoMovimiento.PFecha.ToShortDateString()
                                excelWorksheet.Cells("E" & cont).Value = getEspecialidadXid(unoMovimiento.PUnaEspecialidad.PIdEspecialidad, listaEspecialidades).PNombre


                                excelWorksheet.Cells("F" & cont).Value = "" 'INGRESO 
                                excelWorksheet.Cells("G" & cont).Value = unoMovimiento.PMonto 'SALIDA

                                excelWorksheet.Cells("H" & cont).Value = saldoMoneda2 'SALDO 

                                excelWorksheet.Cells("I" & cont).Value = ""  'INGRESO
                                excelWorksheet.Cells("J" & cont).Value = "" 'SALIDA
                                excelWorksheet.Cells("K" & cont).Value = "" 'SALDO

                            End If

                        ElseIf unoMovimiento.PUnaMoneda.PIdMoneda = moneda2.PIdMoneda Then 'DOLARES

                            If unoMovimiento.PTipoMovimiento = Dominio.CajaMovimiento.INGRESO Then
                                saldoMoneda1 += unoMovimiento.PMonto
                                excelWorksheet.Cells("B" & cont).Value = unoMovimiento.PTipoMovimiento
                                excelWorksheet.Cells("C" & cont).Value = unoMovimiento.PConcepto
                                excelWorksheet.Cells("D" & cont).Value = unoMovimiento.PFecha.ToShortDateString()
                                excelWorksheet.Cells("E" & cont).Value = getEspecialidadXid(unoMovimiento.PUnaEspecialidad.PIdEspecialidad, listaEspecialidades).PNombre

                                excelWorksheet.Cells("F" & cont).Value = "" 'INGRESO 
                                excelWorksheet.Cells("G" & cont).Value = "" 'SALIDA

                                excelWorksheet.Cells("H" & cont).Value = "" 'SALDO 


                                excelWorksheet.Cells("I" & cont).Value = unoMovimiento.PMonto  'INGRESO
                                excelWorksheet.Cells("J" & cont).Value = "" 'SALIDA
                                excelWorksheet.Cells("K" & cont).Value = saldoMoneda1 'SALDO

                            ElseIf unoMovimiento.PTipoMovimiento = Dominio.CajaMovimiento.EGRESO Then

                                saldoMoneda1 -= unoMovimiento.PMonto

                                excelWorksheet.Cells("B" & cont).Value = unoMovimiento.PTipoMovimiento
                                excelWorksheet.Cells("C" & cont).Value = unoMovimiento.PConcepto
                                excelWorksheet.Cells("D" & cont).Value = unoMovimiento.PFecha.ToShortDateString()
                                excelWorksheet.Cells("E" & cont).Value = getEspecialidadXid(unoMovimiento.PUnaEspecialidad.PIdEspecialidad, listaEspecialidades).PNombre


                                excelWorksheet.Cells("F" & cont).Value = "" 'INGRESO 
                                excelWorksheet.Cells("G" & cont).Value = "" 'SALIDA

                                excelWorksheet.Cells("H" & cont).Value = "" 'SALDO 

                                excelWorksheet.Cells("I" & cont).Value = ""  'INGRESO
                                excelWorksheet.Cells("J" & cont).Value = unoMovimiento.PMonto 'SALIDA
                                excelWorksheet.Cells("K" & cont).Value = saldoMoneda1 'SALDO

                            End If
                        End If

                        cont = cont + 1
                    Next

                    cont = cont + 2

                Else
                    cont = cont + 2
                End If

            Next

            excelPackge.Save()
            Cursor = Cursors.Default
            MsgBox("Archivo generado en " & rutaDescarga, MsgBoxStyle.Information)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnExaminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExaminar.Click
        Try

            OpenFileDialog1.ShowDialog()
            txtRuta.Text = OpenFileDialog1.FileName

            Dim ruta As String = txtRuta.Text

            If txtRuta.Text = "" Then Throw New Exception("Seleccione un archivo")

            If ruta.Substring(ruta.Length - 3, 3) = "xls" Or ruta.Substring(ruta.Length - 4, 4) = "xlsx" Then
                Cargar(Me.dgvPacientes, ruta, "Hoja1")
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)

        End Try
    End Sub

    Sub Cargar(ByVal dgView As DataGridView, ByVal SLibro As String, ByVal sHoja As String)

        Try
            Dim cont As Integer = 0
            Dim cont2 As Integer = 0 'Contador de pacientes erroneos
            Dim fila As Integer
            Dim nombre As String = ""
            Dim apellido As String = ""
            Dim documento As String = ""
            Dim telefono As String = ""
            Dim celular As String = ""
            Dim direccion As String = ""
            Dim mail As String = ""
            dgView.Rows.Clear()
            Dim _FileInfo As New FileInfo(SLibro)
            Dim ExcelPackage As New OfficeOpenXml.ExcelPackage(_FileInfo)


            Dim ExcelWorkbook As OfficeOpenXml.ExcelWorkbook = ExcelPackage.Workbook
            If (Not ExcelWorkbook Is Nothing) AndAlso (ExcelWorkbook.Worksheets.Count > 0) Then
                Dim hoja As OfficeOpenXml.ExcelWorksheet = ExcelWorkbook.Worksheets.First
                For fila = 2 To ExcelWorkbook.Worksheets.First.Dimension.[End].Row
                    nombre = ""
                    apellido = ""
                    documento = ""
                    telefono = ""
                    celular = ""
                    direccion = ""
                    mail = ""

                    If Not hoja.Cells("A" & fila).Value Is Nothing Then
                        nombre = hoja.Cells("A" & fila).Value
                    End If

                    If Not hoja.Cells("B" & fila).Value Is Nothing Then
                        apellido = hoja.Cells("B" & fila).Value
                    End If

                    If Not hoja.Cells("C" & fila).Value Is Nothing Then
                        documento = hoja.Cells("C" & fila).Value
                    End If
                    If Not hoja.Cells("D" & fila).Value Is Nothing Then
                        telefono = hoja.Cells("D" & fila).Value
                    End If
                    If Not hoja.Cells("E" & fila).Value Is Nothing Then
                        celular = hoja.Cells("E" & fila).Value
                    End If
                    If Not hoja.Cells("F" & fila).Value Is Nothing Then
                        direccion = hoja.Cells("F" & fila).Value
                    End If
                    If Not hoja.Cells("G" & fila).Value Is Nothing Then
                        mail = hoja.Cells("G" & fila).Value
                    End If


                    dgvPacientes.Rows.Add(nombre, apellido, documento, telefono, celular, direccion, mail, hoja.Cells("H" & fila).Value)
                    If hoja.Cells("A" & fila).Value Is Nothing Or hoja.Cells("B" & fila).Value Is Nothing Then

                        cont2 = cont2 + 1
                        fila = fila - 2
                        dgvPacientes.Rows(fila).Cells(0).Style.BackColor = Color.Red
                        dgvPacientes.Rows(fila).Cells(1).Style.BackColor = Color.Red
                        dgvPacientes.Rows(fila).Cells(2).Style.BackColor = Color.Red
                        dgvPacientes.Rows(fila).Cells(3).Style.BackColor = Color.Red
                        dgvPacientes.Rows(fila).Cells(4).Style.BackColor = Color.Red
                        dgvPacientes.Rows(fila).Cells(5).Style.BackColor = Color.Red
                        dgvPacientes.Rows(fila).Cells(6).Style.BackColor = Color.Red
                        dgvPacientes.Rows(fila).Cells(7).Style.BackColor = Color.Red

                        dgvPacientes.Rows(fila).Cells(0).Style.ForeColor = Color.White
                        dgvPacientes.Rows(fila).Cells(1).Style.ForeColor = Color.White
                        dgvPacientes.Rows(fila).Cells(2).Style.ForeColor = Color.White
                        dgvPacientes.Rows(fila).Cells(3).Style.ForeColor = Color.White
                        dgvPacientes.Rows(fila).Cells(4).Style.ForeColor = Color.White
                        dgvPacientes.Rows(fila).Cells(5).Style.ForeColor = Color.White
                        dgvPacientes.Rows(fila).Cells(6).Style.ForeColor = Color.White
                        dgvPacientes.Rows(fila).Cells(7).Style.ForeColor = Color.White

                        fila = fila + 2
                    Else
                        cont = cont + 1
                    End If

                Next

            End If

            If dgView.SelectedRows.Count > 0 Then

                dgView.SelectedRows(0).Selected = False

            End If

            lblProcesar.Text = "Registos a procesar: " & cont
            lblIncorrectos.Text = "Registros incorrectos: " & cont2

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

    Private Sub btnImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportar.Click
        Try

            If MsgBox("Esta operación puede demorar varios minutos. ¿Desea continuar con la operación?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmación") = MsgBoxResult.Yes Then

                If dgvPacientes.Rows.Count = 0 Then Throw New Exception("No hay datos para procesar.")
                If cboOdontologos.SelectedItem Is Nothing Then Throw New Exception("Seleccione un odontólogo.")

                Cursor = Cursors.WaitCursor

                Dim cont As Integer = 0
                Dim unConvenio As New Dominio.Convenio
                Dim unOdontologo As Dominio.Odontologo
                unConvenio.PIdConvenio = 1 'se asigna el convenio 1 solo a los pacientes cargados por este archivo

                Dim listaOdontologos = Servicios.Fachada.instancia.CargarOdontologos()
                unOdontologo = listaOdontologos(0)

                Dim un_fila As DataGridViewRow

                For Each un_fila In dgvPacientes.Rows

                    If un_fila.Cells.Item(0).Value <> "" And un_fila.Cells.Item(1).Value <> "" Then


                        Dim fechaNac As Date = Now.Date.ToShortDateString()
                        If IsDate(un_fila.Cells.Item(7).Value) Then
                            fechaNac = un_fila.Cells.Item(7).Value
                        End If

                        Dim unPaciente = New Dominio.Paciente(un_fila.Cells.Item(0).Value, un_fila.Cells.Item(1).Value, _
                                                             un_fila.Cells.Item(2).Value, un_fila.Cells.Item(4).Value, un_fila.Cells.Item(5).Value, _
                                                             un_fila.Cells.Item(3).Value, un_fila.Cells.Item(6).Value, fechaNac, "", "", "", "", "", _
                                                             "", "", "", unConvenio, False, "", "", cboOdontologos.SelectedItem, "", "", "", "", "")

                        unPaciente.PFoto = "Sin foto"

                        Try
                            Servicios.Fachada.instancia.GuardarPaciente(unPaciente)
                        Catch ex As Exception
                            cont = cont + 1
                        End Try

                    End If

                Next

                Cursor = Cursors.Default
                dgvPacientes.Rows.Clear()


                If cont > 0 Then
                    MsgBox("No se pudieron guardar " & cont & " pacientes.", MsgBoxStyle.Exclamation)
                Else
                    MsgBox("El proceso se realizó correctamente.", MsgBoxStyle.Information)
                End If

            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
