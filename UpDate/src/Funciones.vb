' Reads programs, clients, update records and update file names from database tables. It maps each
' row into a Programa, Cliente or Actualizacion object, or into a String, and collects them in
' ArrayLists. Catalog queries go through PpersistenteWeb.EjecutarSQL, while ACTUALIZACIONES rows
' filtered by IDPC, or looked up by id for comparison, go through PPersiste.EjecutarSQL. The main
' path is UltimasActualizacionWEB: it finds the highest update id recorded for a PC, gathers newer
' generic updates for the program and newer client updates for each child program, then prunes
' that list with hayOtraActualizacionesSW, UltimoIndiceDelPrograma and id lookups. Each result is
' read back by the table name passed to EjecutarSQL, so that name and the Tables(...) key must
' match.
Imports System.Data

Public Class Funciones

#Region "CARGAR"
    ''' <summary>
    ''' Returns every PROGRAMA row as a Programa with id, name and generico flag. id_progpadre is
    ''' not read here, unlike cargarPrograma. An empty table gives an empty list.
    ''' </summary>
    Public Function cargarProgramas() As ArrayList
        Dim l As New ArrayList

        Dim sql As String = "Select * from PROGRAMA"
        Dim ds As DataSet
        ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "Programa")

        For i = 0 To ds.Tables("Programa").Rows.Count - 1
            Dim p As New Programa
            p.pId = ds.Tables("Programa").Rows(i).Item("id_programa")
            p.pNombre = ds.Tables("Programa").Rows(i).Item("nombre")
            p.pGenerico = ds.Tables("Programa").Rows(i).Item("generico")
            l.Add(p)
        Next
        Return l
    End Function
    ''' <summary>
    ''' Carga todos los clientes
    ''' </summary>
    ''' <param name="p"></param>
    ''' <returns></returns>
    Public Function CargarClientes(ByVal p As Programa) As ArrayList
        ' Every returned Cliente points at the same Programa instance passed in, so a change to it
        ' shows through all of them. The id is concatenated as a number, so p must already have
        ' pId set.
        Dim l As New ArrayList

        Dim sql As String = "Select * from Clientes" _
                            + " where id_programa = " & p.pId
        Dim ds As DataSet
        ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "Clientes")

        For i = 0 To ds.Tables("Clientes").Rows.Count - 1
            Dim c As New Cliente
            c.pId = ds.Tables("Clientes").Rows(i).Item("id_cliente")
            c.pNro = ds.Tables("Clientes").Rows(i).Item("nro_cliente")
            c.pNombre = ds.Tables("Clientes").Rows(i).Item("Nombre")
            c.pPrograma = p
            l.Add(c)
        Next
        Return l
    End Function
    ''' <summary>
    ''' Carga un cliente
    ''' </summary>
    ''' <param name="nro"></param>
    ''' <returns></returns>
    Public Function CargarClientes(ByVal nro As String) As Cliente
        Dim ds As DataSet
        ' Single quotes in nro are doubled so the value stays inside the SQL string literal, e.g.
        ' ab'c is sent as 'ab''c'.
        Dim sql As String = "Select * from Clientes where nro_cliente = '" + Replace(nro, "'", "''") + "'"
        ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "Clientes")

        ' The loop returns on its first row, so only the first matching client is mapped; with no
        ' rows it falls through to Nothing.
        For i = 0 To ds.Tables("Clientes").Rows.Count - 1
            Dim c As New Cliente
            c.pId = ds.Tables("Clientes").Rows(i).Item("id_cliente")
            c.pNro = ds.Tables("Clientes").Rows(i).Item("nro_cliente")
            c.pNombre = ds.Tables("Clientes").Rows(i).Item("Nombre")
            ' The attached Programa carries only its id, not its name or generico flag.
            Dim p As New Programa
            p.pId = ds.Tables("Clientes").Rows(i).Item("id_programa")
            c.pPrograma = p
            Return c
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the archivo values stored for this update's pIdActualizacion whose tipo equals
    ''' Actualizacion.SW. Only that column is kept, as a String, and no rows give an empty list.
    ''' </summary>
    Public Function cargarArchivosActulizacionSW(ByVal update As Actualizacion) As ArrayList
        Dim l As New ArrayList
        Dim ds As DataSet
        Dim archivo As String
        Dim sql As String = "Select * from ARCHIVOS_ACTUALIZACION where id_actualizacion = " _
        & update.pIdActualizacion & " and tipo = " & Actualizacion.SW
        ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "ArchivosActualizacion")

        For i = 0 To ds.Tables("ArchivosActualizacion").Rows.Count - 1
            archivo = ds.Tables("ArchivosActualizacion").Rows(i).Item("archivo")
            l.Add(archivo)
        Next
        Return l
    End Function

    ''' <summary>
    ''' Same query as cargarArchivosActulizacionSW except that tipo is filtered on Actualizacion.BD.
    ''' </summary>
    Public Function cargarArchivosActulizacionBD(ByVal update As Actualizacion) As ArrayList
        Dim l As New ArrayList
        Dim ds As DataSet
        Dim archivo As String
        Dim sql As String = "Select * from ARCHIVOS_ACTUALIZACION where id_actualizacion = " _
        & update.pIdActualizacion & " and tipo = " & Actualizacion.BD
        ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "ArchivosActualizacion")

        For i = 0 To ds.Tables("ArchivosActualizacion").Rows.Count - 1
            archivo = ds.Tables("ArchivosActualizacion").Rows(i).Item("archivo")
            l.Add(archivo)
        Next
        Return l
    End Function

    ''' <summary>
    ''' Unlike cargarProgramas, this also fills pIdProgPadre. UltimasActualizacionWEB calls it once
    ''' per subprogram update row to attach the program. An unknown id returns Nothing rather than
    ''' an empty Programa.
    ''' </summary>
    Public Function cargarPrograma(ByVal id As Integer) As Programa
        Dim ds As DataSet
        Dim p As New Programa
        Dim sql As String = " Select * from PROGRAMA where id_programa = " & id
        ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "Programa")

        If ds.Tables("Programa").Rows.Count > 0 Then

            p.pId = ds.Tables("Programa").Rows(0).Item("id_programa")
            p.pNombre = ds.Tables("Programa").Rows(0).Item("nombre")
            p.pGenerico = ds.Tables("Programa").Rows(0).Item("generico")
            p.pIdProgPadre = ds.Tables("Programa").Rows(0).Item("id_progpadre")
            Return p
        Else
            Return Nothing
        End If

    End Function
#End Region

    Function NuevaActualizacion(ByVal update As Actualizacion) As Boolean

    End Function

    ''' <summary>
    ''' Busca las ultimas actualizaciones de un programa/cliente.
    ''' </summary>
    ''' <param name="p"></param>
    ''' <param name="c"></param>
    ''' <returns></returns>
    Public Function UltimaActualizacion(ByVal p As Programa, ByVal c As Cliente) As Actualizacion
        Dim update As New Actualizacion
        Dim ds As DataSet

        ' The >= all subquery uses the same program and client filter, so only the row with the
        ' highest id_actualizacion passes. For example, ids 3, 7 and 5 leave 7, which Rows(0) then
        ' reads. Only pPrograma is linked, not the client.
        Dim sql As String = "Select * from ACTUALIZACIONES " _
        + " where id_programa = " & p.pId & " and id_cliente = " & c.pId _
        & " and id_actualizacion  >= all (Select id_actualizacion  from ACTUALIZACIONES" _
        + " Where id_programa = " & p.pId & " and id_cliente = " & c.pId & ") "

        ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "Actualizaciones")
        If ds.Tables("Actualizaciones").Rows.Count > 0 Then

            update.pDescripcion = ds.Tables("Actualizaciones").Rows(0).Item("Descripcion")
            update.pFecha = ds.Tables("Actualizaciones").Rows(0).Item("Fecha")
            update.pNroActualizacion = ds.Tables("Actualizaciones").Rows(0).Item("nro_actualizacion")
            update.pTipo = ds.Tables("Actualizaciones").Rows(0).Item("Tipo")
            update.pIdActualizacion = ds.Tables("Actualizaciones").Rows(0).Item("id_actualizacion")
            update.pPrograma = p
            Return update
        Else
            Return Nothing
        End If

    End Function
    ''' <summary>
    ''' Returns False when a row with this id and number already exists in the table read through
    ''' PPersiste, and True when none does. It only reads, and Tables(0) is used instead of the
    ''' table name.
    ''' </summary>
    Public Function actualizarBD(ByVal idactualizacion As Integer, ByVal nroactualizacion As String) As Boolean
        Dim update As New Actualizacion
        Dim ds As DataSet
        Dim sql As String = "Select * from ACTUALIZACIONES " _
        + " where id_Actualizacion = " & idactualizacion & " and nro_Actualizacion = '" & Replace(nroactualizacion, "'", "''") & "'"
        ds = PPersiste.EjecutarSQL(sql, Nothing, "Actualizaciones")
        If ds.Tables(0).Rows.Count > 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Devuelve la lista de programas que requieren ser actualizados para p y c.    
    ''' </summary>
    ''' <param name="p"></param>
    ''' <param name="IdClie"></param>
    ''' <param name="IdPC"></param>
    ''' <returns></returns>
    Function UltimasActualizacionWEB(ByVal p As Programa, ByVal IdClie As Integer, ByVal IdPC As String) As ArrayList
        Dim ds, ds1 As DataSet
        Dim dsActGeneral As New DSActualizacion
        Dim rowActGeneral As DSActualizacion.ActualizacionesRow
        Dim indexAct As Integer
        Dim listaTemp, ListaSubProg As ArrayList
        Dim ultimaActSubProg As ArrayList
        Dim listaTotal As New ArrayList
        Dim nactu As Actualizacion
        Dim ActualizacionMaxima As Actualizacion = Nothing
        Dim i As Integer
        Dim sql As String
#Region "Hallo la ultima actualizacion registrada en ACTUALIZACIONES"
        ' Gets the row with the highest id_Actualizacion recorded through PPersiste for this IdPC
        ' or for IDPC 'genericomyodonto', as a typed DSActualizacion. Its id is the threshold for
        ' the program's generic updates below.
        dsActGeneral = PPersiste.EjecutarSQL("Select * from ACTUALIZACIONES" _
                                                      + " Where id_Actualizacion = (Select MAX(id_Actualizacion)" _
                                                      + " from ACTUALIZACIONES where IDPC='" + Replace(IdPC, "'", "''") + "' OR IDPC='genericomyodonto' )", dsActGeneral, "Actualizaciones")
        indexAct = 0
        ' Because of MAX in the subquery, every returned row shares one id, and each pass reads
        ' row indexAct, which is 0 here.
        For Each rowActGeneral In dsActGeneral.Actualizaciones.Rows
            ActualizacionMaxima = New Actualizacion
            ActualizacionMaxima.FromDataSet(dsActGeneral, indexAct)
        Next

        ' With nothing recorded the threshold is 0, so every generic update of the program with a
        ' positive id is fetched.
        If ActualizacionMaxima Is Nothing Then
            ActualizacionMaxima = New Actualizacion
            ActualizacionMaxima.pIdActualizacion = 0
        End If


        ' id_cliente = 0 selects updates not tied to a client. The ORDER BY keeps these entries in
        ' ascending id order, and the pruning pass scans forward over runs of the same program.
        sql = "Select * from ACTUALIZACIONES " _
        + " where id_programa = " & p.pId & " and id_cliente = 0 and id_actualizacion  > " & ActualizacionMaxima.pIdActualizacion _
        & " ORDER BY id_actualizacion"


        ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "Actualizaciones")
        For i = 0 To ds.Tables("Actualizaciones").Rows.Count - 1
            nactu = New Actualizacion
            nactu.pDescripcion = ds.Tables("Actualizaciones").Rows(i).Item("Descripcion")
            nactu.pFecha = ds.Tables("Actualizaciones").Rows(i).Item("Fecha")
            nactu.pNroActualizacion = ds.Tables("Actualizaciones").Rows(i).Item("nro_actualizacion")
            nactu.pTipo = ds.Tables("Actualizaciones").Rows(i).Item("Tipo")
            nactu.pIdActualizacion = ds.Tables("Actualizaciones").Rows(i).Item("id_actualizacion")
            ' Generic updates are tagged with p itself.
            nactu.pPrograma = p
            listaTotal.Add(nactu)
        Next
#End Region


#Region "Actualizaciones del los subprogramas HIJOS segun en PC, para el programa"

        ListaSubProg = New ArrayList

        ' Child programs are those whose id_progpadre equals p.pId; only their ids are kept.
        ds1 = PpersistenteWeb.EjecutarSQL("Select Id_Programa from PROGRAMA where id_progpadre = " & p.pId, Nothing, "Programa")
        If ds1.Tables("Programa").Rows.Count > 0 Then
            For i = 0 To ds1.Tables("Programa").Rows.Count - 1 Step 1
                Dim idPrograma As Integer = ds1.Tables("Programa").Rows(i).Item("Id_Programa")
                ListaSubProg.Add(idPrograma)
            Next
        End If

        ultimaActSubProg = New ArrayList

        For Each idsubprog As Integer In ListaSubProg

            dsActGeneral = New DSActualizacion

            ' For each child, the highest update id recorded through PPersiste for this PC and
            ' that id_SubPrograma becomes its own threshold. When none exists, a placeholder with
            ' that subprogram id and id 0 is added, so each child gets at least one entry.
            dsActGeneral = PPersiste.EjecutarSQL("Select * from ACTUALIZACIONES" _
                                          + " Where id_Actualizacion = (Select MAX(id_Actualizacion)" _
                                          + " from ACTUALIZACIONES where IDPC='" + Replace(IdPC, "'", "''") + "' AND id_SubPrograma=" + CType(idsubprog, String) + ")", dsActGeneral, "Actualizaciones")
            indexAct = 0
            If dsActGeneral.Actualizaciones.Rows.Count = 0 Then
                Dim sinRegistro As New Actualizacion
                sinRegistro.pId_Subprograma = idsubprog
                sinRegistro.pIdActualizacion = 0
                ultimaActSubProg.Add(sinRegistro)
            End If
            For Each rowActGeneral In dsActGeneral.Actualizaciones.Rows

                Dim actuali As New Actualizacion
                ' These entries are filled by FromDataSet, and the queries below read their
                ' pId_Subprograma and pIdActualizacion.
                actuali.FromDataSet(dsActGeneral, indexAct)
                ultimaActSubProg.Add(actuali)
                indexAct = indexAct + 1

            Next

        Next


        ' When ultimaActSubProg is empty, every subprogram's updates for the client
        ' are fetched from id 0.
        If (ultimaActSubProg.Count = 0) Then

            For Each idProg As Integer In ListaSubProg

                sql = "Select * from ACTUALIZACIONES  where id_programa = " & idProg & " and id_cliente =" & IdClie & " and id_actualizacion  > " & 0 _
                & " ORDER BY id_actualizacion"
                ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "Actualizaciones")

                For index = 0 To ds.Tables("Actualizaciones").Rows.Count - 1
                    Dim actuali As New Actualizacion
                    actuali.pDescripcion = ds.Tables("Actualizaciones").Rows(index).Item("Descripcion")
                    actuali.pFecha = ds.Tables("Actualizaciones").Rows(index).Item("Fecha")
                    actuali.pNroActualizacion = ds.Tables("Actualizaciones").Rows(index).Item("nro_actualizacion")
                    actuali.pTipo = ds.Tables("Actualizaciones").Rows(index).Item("Tipo")
                    actuali.pIdActualizacion = ds.Tables("Actualizaciones").Rows(index).Item("id_actualizacion")
                    actuali.pPrograma = cargarPrograma(idProg)
                    listaTotal.Add(actuali)
                Next

            Next
        Else

            ' Every subprogram is queried here. Each one starts after its own last recorded id on
            ' this PC, or after 0 when it has none.
            For Each act As Actualizacion In ultimaActSubProg

                ' id_cliente = IdClie limits these to the client's own updates, unlike the generic
                ' query above. For example, a child whose last recorded id is 12 gets only ids
                ' above 12, in ascending order.
                sql = "Select * from ACTUALIZACIONES  where id_programa = " + act.pId_Subprograma.ToString + " and id_cliente =" & IdClie & " and id_actualizacion  > " & act.pIdActualizacion _
                & " ORDER BY id_actualizacion"

                ds = PpersistenteWeb.EjecutarSQL(sql, Nothing, "Actualizaciones")
                For index = 0 To ds.Tables("Actualizaciones").Rows.Count - 1
                    Dim actuali As New Actualizacion
                    actuali.pDescripcion = ds.Tables("Actualizaciones").Rows(index).Item("Descripcion")
                    actuali.pFecha = ds.Tables("Actualizaciones").Rows(index).Item("Fecha")
                    actuali.pNroActualizacion = ds.Tables("Actualizaciones").Rows(index).Item("nro_actualizacion")
                    actuali.pTipo = ds.Tables("Actualizaciones").Rows(index).Item("Tipo")
                    actuali.pIdActualizacion = ds.Tables("Actualizaciones").Rows(index).Item("id_actualizacion")
                    ' cargarPrograma runs once per row, so each entry holds its own Programa
                    ' instance. The pruning below compares programs by pId, not by instance.
                    actuali.pPrograma = cargarPrograma(act.pId_Subprograma)
                    listaTotal.Add(actuali)
                Next

            Next

        End If


#End Region

        'Elimina los que se saltean las actualizaciones
        Dim indexLista As Integer = 0
        ' The loop walks a shallow copy so entries can be removed from listaTotal mid-iteration.
        ' The Actualizacion objects are shared, so changing pTipo on one here also changes it in
        ' listaTotal.
        listaTemp = listaTotal.Clone

        For Each actua As Actualizacion In listaTemp
            ' After the increment, indexLista is the one-based position of actua in listaTemp,
            ' which is also the zero-based index of the next entry.
            indexLista = indexLista + 1

            If (actua.pTipo = Actualizacion.SW) Then

                If hayOtraActualizacionesSW(listaTotal, actua) Then
                    listaTotal.Remove(actua)
                End If

            ElseIf (actua.pTipo = Actualizacion.TODO) Then

                If Not (indexLista >= listaTemp.Count) Then
                    ' UltimoIndiceDelPrograma starts at the next entry. It returns indexLista - 1
                    ' when that entry belongs to another program, otherwise the last index of the
                    ' same-program run.
                    Dim ultimoIndice As Integer = UltimoIndiceDelPrograma(listaTemp, actua, indexLista)
                    ' True only when a later entry of the same program follows. Example: actua at
                    ' index 1 (indexLista 2), with entries 2 and 3 of the same program, gives
                    ' ultimoIndice 3, and 1 < 3.
                    If (indexLista - 1 < ultimoIndice) Then
                        Dim dsMiActu As New DSActualizacion
                        dsMiActu = PPersiste.EjecutarSQL("Select * from ACTUALIZACIONES" _
                                                      + " Where id_Actualizacion = " & actua.pIdActualizacion, dsMiActu, "Actualizaciones")
                        If (dsMiActu.Actualizaciones.Rows.Count = 0) Then
                            actua.pTipo = Actualizacion.BD
                        Else
                            listaTotal.Remove(actua)
                        End If
                    End If
                End If
            ElseIf (actua.pTipo = Actualizacion.BD) Then
                Dim dsMiActu As New DSActualizacion
                dsMiActu = PPersiste.EjecutarSQL("Select * from ACTUALIZACIONES" _
                                                    + " Where id_Actualizacion = " & actua.pIdActualizacion, dsMiActu, "Actualizaciones")
                ' A BD update whose id already appears in the table read through PPersiste is
                ' removed, so only unrecorded BD updates remain.
                If (dsMiActu.Actualizaciones.Rows.Count > 0) Then
                    listaTotal.Remove(actua)
                End If
            End If
        Next

        Return listaTotal
    End Function

    ''' <summary>
    ''' Scans from indiceActual and returns the index just before the first entry whose program pId
    ''' differs, or the last index when the run reaches the end. If indiceActual is past the end,
    ''' the loop does not run and the Integer default 0 is returned; the caller avoids this by
    ''' checking indexLista first.
    ''' </summary>
    Function UltimoIndiceDelPrograma(ByVal lista As ArrayList, ByVal unaACtualizacion As Actualizacion, ByVal indiceActual As Integer) As Integer

        For i = indiceActual To lista.Count - 1
            Dim actual As Actualizacion = lista(i)

            If Not (unaACtualizacion.pPrograma.pId = actual.pPrograma.pId) Then
                Return i - 1
            End If

            If i = lista.Count - 1 Then
                Return i
            End If
        Next

    End Function

    Function hayOtraActualizacionesSW(ByVal lista As ArrayList, ByVal unaACtualizacion As Actualizacion) As Boolean


        For Each actua As Actualizacion In lista
            If (actua.pTipo = Actualizacion.SW Or actua.pTipo = Actualizacion.TODO) Then
                ' Comparing by id rather than by reference skips unaActualizacion itself when
                ' lista holds it.
                If Not (actua.pIdActualizacion = unaACtualizacion.pIdActualizacion) And (actua.pPrograma.pId = unaACtualizacion.pPrograma.pId) Then
                    Return True
                End If
            End If
        Next

        Return False

    End Function

End Class
