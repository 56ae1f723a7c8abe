' Represents an update record and moves it between its fields and a typed DSActualizacion dataset,
' which PActualizacion and the static Persistente and PersistenteGlob query helpers read and
' write. ToDataSet and FromDataSet carry only the id, number and subprogram id. The loaders inside
' UltimasActualizacionWEB also fill description, date, type and program from raw rows.
' UltimasActualizacionWEB is the main flow: it finds the newest update that Persistente holds for
' a PC, fetches newer rows from PersistenteGlob for a program and its child programs, then filters
' that list by type. The remaining functions load single records, a client row and the latest
' date.
Imports Datos
Imports EntidadesDeNegocio

Public Class Actualizacion

    Private idActualizacion As Integer
    Private nroActualizacion As String
    Private Fecha As Date
    Private Descripcion As String
    Private tipo As Integer
    ''' <summary>
    ''' UltimasActualizacionWEB uses this program to group items, and hayOtraActualizacionesSW and
    ''' UltimoIndiceDelPrograma read its pId, so it must be set on every object they inspect.
    ''' </summary>
    Private unPrograma As Programa
    Private Id_Subprograma As Integer
    ''' <summary>
    ''' Eliminar, Cargar and the IdPC overload of CargarUltimaActualizacion share this persistence
    ''' instance, while Guardar and Modificar create a new PActualizacion on each call.
    ''' </summary>
    Private unpActualizacion As New PActualizacion

    ''' <summary>
    ''' These values are compared against pTipo in UltimasActualizacionWEB and
    ''' hayOtraActualizacionesSW. They are Shared fields, not constants, so assigning to any of them
    ''' changes the filtering for every instance.
    ''' </summary>
    Public Shared SW As Integer = 1
    Public Shared BD As Integer = 2
    Public Shared TODO As Integer = 3


    Public Property pIdActualizacion() As Integer
        Get
            Return idActualizacion
        End Get
        Set(ByVal Value As Integer)
            idActualizacion = Value
        End Set
    End Property

    Public Property pNroActualizacion() As String
        Get
            Return nroActualizacion
        End Get
        Set(ByVal Value As String)
            nroActualizacion = Value
        End Set
    End Property


    Public Property pFecha() As Date
        Get
            Return Fecha
        End Get
        Set(ByVal Value As Date)
            Fecha = Value
        End Set
    End Property

    Public Property pDescripcion() As String
        Get
            Return Descripcion
        End Get
        Set(ByVal Value As String)
            Descripcion = Value
        End Set
    End Property

    Public Property pTipo() As Integer
        Get
            Return tipo
        End Get
        Set(ByVal Value As Integer)
            tipo = Value
        End Set
    End Property

    Public Property pPrograma() As Programa
        Get
            Return unPrograma
        End Get
        Set(ByVal Value As Programa)
            unPrograma = Value
        End Set
    End Property


    Public Property pId_Subprograma() As Integer
        Get
            Return Id_Subprograma
        End Get
        Set(ByVal Value As Integer)
            Id_Subprograma = Value
        End Set
    End Property


    ''' <summary>
    ''' Returns True whatever the persistence call does, so only an exception from
    ''' PActualizacion.Guardar signals failure. Only the fields copied by ToDataSet reach it.
    ''' </summary>
    Public Function Guardar() As Boolean
        Dim unaPersistencia As PActualizacion = New PActualizacion()
        unaPersistencia.Guardar(Me.ToDataSet())

        Return True
    End Function

    ''' <summary>
    ''' Success means the persistence call returned a nonzero value.
    ''' </summary>
    Public Function Modificar() As Boolean
        Dim unaPersistencia As PActualizacion = New PActualizacion()
        Return unaPersistencia.Modificar(Me.ToDataSet()) <> 0
    End Function

    ''' <summary>
    ''' Uses the shared unpActualizacion instance and is true when the persistence call returns
    ''' nonzero.
    ''' </summary>
    Public Function Eliminar() As Boolean
        Return Me.unpActualizacion.Eliminar(Me.ToDataSet()) <> 0
    End Function


    ''' <summary>
    ''' Builds a new single-row dataset from pIdActualizacion, pNroActualizacion and pId_Subprograma
    ''' only. Date, description, type and program are not written, so Guardar, Modificar and
    ''' Eliminar never pass them on.
    ''' </summary>
    Public Function ToDataSet() As DataSet
        Dim unDataSetActualizacion As New DSActualizacion
        Dim RowActualizaciones As DSActualizacion.ActualizacionesRow = unDataSetActualizacion.Actualizaciones.NewActualizacionesRow()
        With RowActualizaciones
            .id_Actualizacion = pIdActualizacion
            .nro_Actualizacion = pNroActualizacion
            .Id_Subprograma = pId_Subprograma
        End With
        unDataSetActualizacion.Actualizaciones.Rows.Add(RowActualizaciones)

        Return unDataSetActualizacion
    End Function
    ''' <summary>
    ''' The parameter is untyped, so CType converts whatever is passed, and a value that cannot
    ''' become an Integer throws. The id is set first because ToDataSet copies it into the row
    ''' handed to PActualizacion.Cargar. FromDataSet then reads row 0 of that same dataset, so the
    ''' loaded values depend on how Cargar fills it.
    ''' </summary>
    Public Sub Cargar(ByVal id_Actualizacion)
        Dim id As Integer = CType(id_Actualizacion, Integer)
        pIdActualizacion = id
        Dim unDataSet As DSActualizacion = Me.ToDataSet()
        unpActualizacion.Cargar(unDataSet)
        Me.FromDataSet(unDataSet, 0)
    End Sub

    ''' <summary>
    ''' Reads the row at indice into the same three fields that ToDataSet writes. An empty
    ''' Actualizaciones table throws, and an indice past the last row fails on the Item lookup.
    ''' </summary>
    Public Overridable Sub FromDataSet(ByVal objeto As System.Data.DataSet, ByVal indice As Integer)
        Dim unDSActualizacion As DSActualizacion = objeto
        If (unDSActualizacion.Actualizaciones.Rows.Count > 0) Then
            Dim rowActualizaciones As DSActualizacion.ActualizacionesRow = unDSActualizacion.Actualizaciones.Rows.Item(indice)
            pIdActualizacion = rowActualizaciones.id_Actualizacion
            pNroActualizacion = rowActualizaciones.nro_Actualizacion
            pId_Subprograma = rowActualizaciones.Id_Subprograma
        Else
            Throw New System.Exception("No existe la Actualizacion")
        End If
    End Sub


    ''' <summary>
    ''' Returns one Actualizacion per row, ordered by Anio. The counter i keeps FromDataSet reading
    ''' the row that matches the current loop pass.
    ''' </summary>
    Public Function CargarActualizacion() As ArrayList
        Dim lista As New ArrayList
        Dim unDataSetActualizacion As New DSActualizacion
        Dim actualizacionesRow As DSActualizacion.ActualizacionesRow
        unDataSetActualizacion = _
            Persistente.EjecutarSQL("Select * from ACTUALIZACIONES order by Anio", _
            unDataSetActualizacion, "Actualizaciones")
        Dim i As Integer = 0
        For Each actualizacionesRow In unDataSetActualizacion.Actualizaciones.Rows
            Dim nuevaActualizacion As New Actualizacion
            nuevaActualizacion.FromDataSet(unDataSetActualizacion, i)
            lista.Add(nuevaActualizacion)
            ' Clears only the local reference; the object stays in lista.
            nuevaActualizacion = Nothing
            i += 1
        Next
        Return lista
    End Function

    ''' <summary>
    ''' Returns an object for the first row the persistence layer gives for the PC id, or Nothing
    ''' when it gives none. The loop exits on its first pass.
    ''' </summary>
    Public Function CargarUltimaActualizacion(ByVal IdPC As String) As Actualizacion
        Dim unDataSetActualizacion As New DSActualizacion
        Dim unaActualizacion As Actualizacion
        Dim actualizacionesRow As DSActualizacion.ActualizacionesRow
        unDataSetActualizacion = unpActualizacion.CargarUltimaActualizacion(IdPC)
        Dim i As Integer = 0
        For Each actualizacionesRow In unDataSetActualizacion.Actualizaciones.Rows
            Dim nuevaActualizacion As New Actualizacion
            nuevaActualizacion.FromDataSet(unDataSetActualizacion, i)
            unaActualizacion = nuevaActualizacion
            Return unaActualizacion
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Selects the row with the highest id_Actualizacion and returns it, or Nothing when the table
    ''' is empty.
    ''' </summary>
    Public Function CargarUltimaActualizacion() As Actualizacion
        Dim unDataSetActualizacion As New DSActualizacion
        Dim unaActualizacion As Actualizacion
        Dim actualizacionesRow As DSActualizacion.ActualizacionesRow
        unDataSetActualizacion = _
            Persistente.EjecutarSQL("Select * from ACTUALIZACIONES Where id_Actualizacion = ( Select MAX(id_Actualizacion) from ACTUALIZACIONES )", _
            unDataSetActualizacion, "Actualizaciones")
        Dim i As Integer = 0
        For Each actualizacionesRow In unDataSetActualizacion.Actualizaciones.Rows
            Dim nuevaActualizacion As New Actualizacion
            nuevaActualizacion.FromDataSet(unDataSetActualizacion, i)
            unaActualizacion = nuevaActualizacion
            Return unaActualizacion
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the list of pending updates for PC IdPC, program p and client c. The starting point
    ''' is the highest id that Persistente records for that PC or the generic PC value. Rows above
    ''' that id come from PersistenteGlob, child programs then add client-specific rows, and a final
    ''' pass drops or retypes entries by pTipo.
    ''' </summary>
    Public Function UltimasActualizacionWEB(ByVal p As Programa, ByVal c As ClientePelravel, ByVal IdPC As String) As ArrayList
        Dim DsHlp As DataSet
        Dim lista_aux As New ArrayList
        Dim unDataSetActualizacion As New DSActualizacion
        Dim actualizacionesRow As DSActualizacion.ActualizacionesRow
        ' Single quotes in IdPC are doubled so the value stays inside its SQL string literal.
        unDataSetActualizacion = _
            Persistente.EjecutarSQL("Select * from ACTUALIZACIONES Where id_Actualizacion = (Select MAX(id_Actualizacion) from ACTUALIZACIONES where IDPC='" + Replace(IdPC, "'", "''") + "' OR IDPC='genericomyodonto' )", _
            unDataSetActualizacion, "Actualizaciones")
        Dim i As Integer = 0
        Dim MaxActualiza As Actualizacion
        ' MaxActualiza ends up holding the last row read. When no row came back it is still
        ' Nothing, and the block below substitutes id 0, so every program row counts as new.
        For Each actualizacionesRow In unDataSetActualizacion.Actualizaciones.Rows
            MaxActualiza = New Actualizacion
            MaxActualiza.FromDataSet(unDataSetActualizacion, i)
        Next
        If MaxActualiza Is Nothing Then
            MaxActualiza = New Actualizacion
            MaxActualiza.pIdActualizacion = 0
        End If

        Dim mysql As String
        ' Generic updates for program p have id_cliente 0. Only ids above the local maximum are
        ' taken, in ascending order, and the filtering pass relies on that order. For example, a
        ' local maximum of 40 yields rows 41, 42 and so on.
        mysql = "Select * from ACTUALIZACIONES " & _
                " where id_programa = " & p.pId & _
                " and id_cliente = 0" & _
                " and id_actualizacion  > " + CStr(MaxActualiza.pIdActualizacion) & _
                " ORDER BY id_actualizacion"
        Dim ds As DataSet = PersistenteGlob.EjecutarSQL(mysql, Nothing, "Actualizaciones")

        For p1 = 0 To ds.Tables("Actualizaciones").Rows.Count - 1
            Dim nuevaActualizacion As Actualizacion
            nuevaActualizacion = New Actualizacion
            ' Each item gets description, date, number, type, id and program p; Id_Subprograma is
            ' left at 0.
            nuevaActualizacion.pDescripcion = CStr(ds.Tables("Actualizaciones").Rows.Item(p1)("Descripcion"))
            nuevaActualizacion.pFecha = CDate(ds.Tables("Actualizaciones").Rows.Item(p1)("Fecha"))
            nuevaActualizacion.pNroActualizacion = CStr(ds.Tables("Actualizaciones").Rows.Item(p1)("nro_actualizacion"))
            nuevaActualizacion.pTipo = CInt(ds.Tables("Actualizaciones").Rows.Item(p1)("Tipo"))
            nuevaActualizacion.pIdActualizacion = CInt(ds.Tables("Actualizaciones").Rows.Item(p1)("id_actualizacion"))
            nuevaActualizacion.pPrograma = p
            lista_aux.Add(nuevaActualizacion)
        Next

        'Me traigo los subprogramas
        Dim SubProgramas As New ArrayList
        ' Child programs are the PROGRAMA rows whose id_progpadre equals the id of p.
        DsHlp = PersistenteGlob.EjecutarSQL("Select Id_Programa from PROGRAMA where id_progpadre = " + CStr(p.pId), Nothing, "Programa")
        Dim idHlp As Integer
        If DsHlp.Tables("Programa").Rows.Count > 0 Then
            For i1 = 0 To DsHlp.Tables("Programa").Rows.Count - 1
                idHlp = CInt(DsHlp.Tables("Programa").Rows.Item(i1)("Id_Programa"))
                SubProgramas.Add(idHlp)
            Next
        End If


        Dim listaelemenos1 As New ArrayList

        For Each idsp As Integer In SubProgramas
            Dim unDataSetSubprograma As New DSActualizacion
            ' Looks up the highest id recorded locally for this PC and this subprogram.
            unDataSetSubprograma = _
                Persistente.EjecutarSQL("Select * from ACTUALIZACIONES Where id_Actualizacion = (Select MAX(id_Actualizacion) from ACTUALIZACIONES where IDPC='" & Replace(IdPC, "'", "''") & "' AND id_SubPrograma=" + CStr(idsp) + ")", _
                unDataSetSubprograma, "Actualizaciones")
            i = 0
            ' A subprogram with no local record gets a placeholder with id 0, so the client query
            ' below takes all of its rows.
            If unDataSetSubprograma.Actualizaciones.Rows.Count = 0 Then
                Dim sinRegistro As New Actualizacion
                sinRegistro.pId_Subprograma = idsp
                sinRegistro.pIdActualizacion = 0
                listaelemenos1.Add(sinRegistro)
            End If
            For Each actualizacionesRow In unDataSetSubprograma.Actualizaciones.Rows
                Dim nuevaActualizacion As New Actualizacion
                nuevaActualizacion.FromDataSet(unDataSetSubprograma, i)
                listaelemenos1.Add(nuevaActualizacion)

                i += 1
            Next
        Next

        ' When listaelemenos1 is empty, every client row of every subprogram is listed. Otherwise
        ' each subprogram is queried after its own last recorded id, or after 0 when it has none.
        If listaelemenos1.Count = 0 Then
            For Each sp As Integer In SubProgramas
                Dim ActualizacionesSPcliente As DataSet
                mysql = "Select * from ACTUALIZACIONES " & _
                        " where id_programa = " & sp & _
                        " and id_cliente =" & c.pId & _
                        " and id_actualizacion  > " + CStr(0) & _
                        " ORDER BY id_actualizacion"
                ActualizacionesSPcliente = PersistenteGlob.EjecutarSQL(mysql, Nothing, "Actualizaciones")
                For p1 = 0 To ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Count - 1
                    Dim actualizacionSP As Actualizacion
                    actualizacionSP = New Actualizacion
                    actualizacionSP.pDescripcion = CStr(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("Descripcion"))
                    actualizacionSP.pFecha = CDate(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("Fecha"))
                    actualizacionSP.pNroActualizacion = CStr(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("nro_actualizacion"))
                    actualizacionSP.pTipo = CInt(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("Tipo"))
                    actualizacionSP.pIdActualizacion = CInt(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("id_actualizacion"))
                    Dim programita As New Programa
                    programita.pId = sp
                    actualizacionSP.pPrograma = programita
                    lista_aux.Add(actualizacionSP)
                Next
            Next
        Else
            For Each sp As Actualizacion In listaelemenos1
                Dim ActualizacionesSPcliente As DataSet
                ' Fetches client-specific rows of the subprogram above its last local id. For
                ' example, a last local id of 15 fetches ids 16 and up. Each result is tagged with
                ' a new Programa that carries only the subprogram id, which is what the filtering
                ' pass groups by.
                mysql = "Select * from ACTUALIZACIONES " & _
                        " where id_programa = " & sp.pId_Subprograma & _
                        " and id_cliente =" & c.pId & _
                        " and id_actualizacion  > " + CStr(sp.pIdActualizacion) & _
                        " ORDER BY id_actualizacion"
                ActualizacionesSPcliente = PersistenteGlob.EjecutarSQL(mysql, Nothing, "Actualizaciones")
                For p1 = 0 To ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Count - 1
                    Dim actualizacionSP As Actualizacion
                    actualizacionSP = New Actualizacion
                    actualizacionSP.pDescripcion = CStr(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("Descripcion"))
                    actualizacionSP.pFecha = CDate(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("Fecha"))
                    actualizacionSP.pNroActualizacion = CStr(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("nro_actualizacion"))
                    actualizacionSP.pTipo = CInt(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("Tipo"))
                    actualizacionSP.pIdActualizacion = CInt(ActualizacionesSPcliente.Tables("Actualizaciones").Rows.Item(p1)("id_actualizacion"))
                    Dim programita As New Programa
                    programita.pId = sp.pId_Subprograma
                    actualizacionSP.pPrograma = programita
                    lista_aux.Add(actualizacionSP)
                Next
            Next
        End If


        ' indice is incremented before use, so inside the loop it equals the position of the
        ' element after act in lista.
        Dim indice As Integer = 0
        Dim lista As New ArrayList
        ' The loop walks a shallow copy so entries can be removed from lista_aux without
        ' disturbing enumeration. Both lists share the same objects, so changing pTipo below also
        ' changes the returned item.
        lista = CType(lista_aux.Clone, ArrayList)
        For Each act As Actualizacion In lista
            indice += 1
            If act.pTipo = SW Then
                'si es SW verifico que no haya ya una posterior
                If hayOtraActualizacionesSW(lista_aux, act) Then
                    lista_aux.Remove(act)
                End If
            ElseIf act.pTipo = TODO Then
                If indice < lista.Count Then
                    Dim indiceUltimoElementoPrograma As Integer = UltimoIndiceDelPrograma(lista, act, indice)
                    If indice - 1 < indiceUltimoElementoPrograma Then
                        'else quiere decir que es el ultimo programa y tengo el recontra el ultimo objeto

                        Dim unDataSetActualizacion2 As New DSActualizacion
                        unDataSetActualizacion2 = _
                            Persistente.EjecutarSQL("Select * from ACTUALIZACIONES Where id_Actualizacion = " & act.pIdActualizacion, _
                            unDataSetActualizacion2, "Actualizaciones")
                        If unDataSetActualizacion2.Actualizaciones.Rows.Count() = 0 Then
                            act.pTipo = BD
                        Else
                            lista_aux.Remove(act)
                        End If

                    End If
                End If

            ElseIf act.pTipo = BD Then
                ' A BD item whose id already exists locally is removed; otherwise it stays.
                Dim dsComprobacion As New DSActualizacion
                dsComprobacion = _
                    Persistente.EjecutarSQL("Select * from ACTUALIZACIONES Where id_Actualizacion = " & act.pIdActualizacion, _
                    dsComprobacion, "Actualizaciones")
                If dsComprobacion.Actualizaciones.Rows.Count > 0 Then
                    lista_aux.Remove(act)
                End If
            End If
        Next

        Return lista_aux

    End Function

    ''' <summary>
    ''' Scans lista from indiceActual and returns the index just before the first element of a
    ''' different program, or the last index when all remaining elements match. If indiceActual is
    ''' already past the end, no Return runs and the function yields 0. UltimasActualizacionWEB
    ''' calls it only with indiceActual below the count.
    ''' </summary>
    Public Function UltimoIndiceDelPrograma(ByVal lista As ArrayList, ByVal unaACtualizacion As Actualizacion, ByVal indiceActual As Integer) As Integer
        For i As Integer = indiceActual To lista.Count - 1
            Dim unObj As Actualizacion = lista(i)
            If unaACtualizacion.pPrograma.pId <> unObj.pPrograma.pId Then
                Return i - 1
            Else
                If i = lista.Count - 1 Then
                    'Todos van a ser por BD e incrementar el IdActualiza
                    Return i
                End If

            End If
        Next
    End Function


    Public Function hayOtraActualizacionesSW(ByVal lista As ArrayList, ByVal unaACtualizacion As Actualizacion) As Boolean
        For Each unObj As Actualizacion In lista
            If (unObj.pTipo = SW Or unObj.pTipo = TODO) AndAlso (unObj.pIdActualizacion <> unaACtualizacion.pIdActualizacion And unObj.pPrograma.pId = unaACtualizacion.pPrograma.pId) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns a ClientePelravel for the first client whose nro_cliente matches. It returns Nothing
    ''' when there is no match or when any step throws, including a column value that fails
    ''' conversion. The loop returns on its first pass, so reads from row 0 and from row p1 refer to
    ''' the same row.
    ''' </summary>
    Public Function CargarClientesPelravel(ByVal nro As String) As ClientePelravel
        Try
            Dim Consulta As String
            Dim Ds As DataSet
            Consulta = "Select * from Clientes where nro_cliente = '" & Replace(nro, "'", "''") & "'"
            Ds = PersistenteGlob.EjecutarSQL(Consulta, Nothing, "Clientes")
            For p1 = 0 To Ds.Tables("Clientes").Rows.Count - 1
                Dim ClienteH As New ClientePelravel
                ClienteH.pId = CInt(Ds.Tables("Clientes").Rows.Item(p1)("id_cliente"))
                ClienteH.pNro = CStr(Ds.Tables("Clientes").Rows.Item(p1)("nro_cliente"))
                ClienteH.pNombre = CStr(Ds.Tables("Clientes").Rows.Item(p1)("Nombre"))
                ClienteH.pci = CStr(Ds.Tables(0).Rows(0)("ci"))
                ClienteH.prut = CStr(Ds.Tables(0).Rows(0)("rut"))
                ClienteH.pHabilitado = CBool(Ds.Tables("Clientes").Rows(0)("Habilitado"))
                Dim p2 As New Programa
                p2.pId = CInt(Ds.Tables("Clientes").Rows.Item(p1)("id_programa"))
                ClienteH.pPrograma = p2
                ClienteH.pFechaRegistro = CStr(Ds.Tables("Clientes").Rows(0)("fechaRegistro"))
                ClienteH.pMail = CStr(Ds.Tables("Clientes").Rows.Item(0)("mail"))
                ClienteH.pDePrueba = CBool(Ds.Tables("Clientes").Rows(0)("dePrueba"))
                ClienteH.pCantVehiculos = CInt(Ds.Tables("Clientes").Rows(0)("CantVehiculos"))
                ClienteH.pLocal = CBool(Ds.Tables("Clientes").Rows(0)("Local"))
                ClienteH.pServer = CStr(Ds.Tables("Clientes").Rows(0)("Server"))
                Return ClienteH
            Next
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Returns Fecha from the fechas row with the highest Id. With no rows, or on any exception, it
    ''' returns Nothing, which for a DateTime is the default value of the type rather than a null.
    ''' </summary>
    Public Function CargarFechaActual() As DateTime
        Try
            Dim Consulta As String
            Dim Ds As DataSet
            Consulta = "Select * from fechas where Id = ( select MAX(Id) from fechas )"
            Ds = PersistenteGlob.EjecutarSQL(Consulta, Nothing, "fechas")
            For p1 = 0 To Ds.Tables("fechas").Rows.Count - 1
                Dim fecha1 As Date = CDate(Ds.Tables("fechas").Rows(p1)("Fecha"))
                Return fecha1
            Next
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

End Class
