' Reads and writes rows of the DIENTES table using the connection and command helpers inherited
' from Persistente. MultipleInsert seeds a patient with a fixed set of 52 rows in a single
' statement. CargarDientesXPaciente reads that patient's rows back into a typed DSDiente.
' Modificar writes the Estado of one row back by its IdDiente. Every call gets its own connection
' through the base class, and that connection is closed before the call returns, so no connection
' or row state is kept between calls.
Imports Datos.Persistente
Imports EntidadesDeNegocio
Imports MySql.Data.MySqlClient

Public Class PDiente : Inherits Persistente

    '----------------------------------------------------------
    '    Guardar el Objeto a la Base de Datos 
    '----------------------------------------------------------
    Public Overrides Function Guardar(ByVal objeto As System.Data.DataSet) As Integer

    End Function

    ''' <summary>
    ''' Writes back only the Estado column of the first DIENTES row in the given data set, matching
    ''' on IdDiente. It returns the affected-row count from EjecutarNonQuery, which is 0 when no row
    ''' has that IdDiente.
    ''' </summary>
    Public Overloads Overrides Function Modificar(ByVal objeto As System.Data.DataSet) As Integer
        Try
            Dim miSQL As String
            ' The argument must actually be a DSDiente; any other DataSet fails the cast here and
            ' comes out as the wrapped exception below.
            Dim miDSDiente As DSDiente = CType(objeto, DSDiente)
            Dim miDiente As DSDiente.DIENTESRow
            ' Only row 0 is used, so any further rows are ignored; an empty DIENTES table throws
            ' at this point and also ends in the catch.
            miDiente = miDSDiente.DIENTES.Rows(0)
            ' With IdDiente 7 and Estado 2 the text becomes "UPDATE DIENTES SET Estado=2 WHERE
            ' IdDiente = 7"; both values are placed into the statement as they are, without
            ' quotes.
            miSQL = "UPDATE DIENTES SET " & _
                    "Estado=" & miDiente.Estado & " " & _
                    "WHERE IdDiente = " & miDiente.IdDiente

            Return EjecutarNonQuery(miSQL)
        Catch ex As Exception
            ' Any failure, whether from the cast, the row lookup, the connection or the statement,
            ' becomes a plain Exception whose message is this prefix followed by the original
            ' message text.
            Throw New Exception(" Disculpe, no he podido modificar el Diente. " & ex.Message)
        End Try
    End Function

    '----------------------------------------------------------
    '    Eliminar el Objeto de la Base de Datos 
    '----------------------------------------------------------
    Public Overrides Function Eliminar(ByVal objeto As System.Data.DataSet) As Integer

    End Function

    '----------------------------------------------------------
    '    Insert multiple.
    '----------------------------------------------
    Public Sub MultipleInsert(ByVal idPaciente As Integer)
        Try
            Dim SQL As String

            ' Builds one INSERT with 52 value tuples, each with the given idPaciente and Estado 1.
            ' Numero runs 11–18, 21–28, 31–38 and 41–48, then 51–55, 61–65, 71–75 and 81–85. For
            ' idPaciente 9 the list starts (11,9,1),(12,9,1) and ends (85,9,1). Sending all tuples
            ' in one statement needs a single connection and a single round trip.
            SQL = "INSERT INTO DIENTES (Numero , IdPaciente , Estado) " & _
                  "Values (" & 11 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 12 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 13 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 14 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 15 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 16 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 17 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 18 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 21 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 22 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 23 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 24 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 25 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 26 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 27 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 28 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 31 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 32 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 33 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 34 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 35 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 36 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 37 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 38 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 41 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 42 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 43 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 44 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 45 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 46 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 47 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 48 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 51 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 52 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 53 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 54 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 55 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 61 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 62 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 63 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 64 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 65 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 71 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 72 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 73 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 74 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 75 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 81 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 82 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 83 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 84 & "," & idPaciente & "," & 1 & ")," & _
                            "(" & 85 & "," & idPaciente & "," & 1 & ")"

            ' The affected-row count returned by EjecutarNonQuery is discarded, so callers learn
            ' of a failure only through the exception.
            EjecutarNonQuery(SQL)
        Catch ex As Exception
            ' Errors from the connection or the statement arrive here already wrapped by the base
            ' class and are wrapped once more with this prefix.
            Throw New Exception(" Disculpe, No se termino de insertar correctamente el paciente" & ex.Message)
        End Try
    End Sub


    '----------------------------------------------------------
    '    Cargar el Objeto a la Base de Datos 
    '----------------------------------------------------------
    Public Overrides Sub Cargar(ByVal objeto As System.Data.DataSet)

    End Sub

    ''' <summary>
    ''' Returns every DIENTES row whose IdPaciente matches, or an empty DIENTES table when there are
    ''' none.
    ''' </summary>
    Public Function CargarDientesXPaciente(ByVal IdPaciente As Integer) As DSDiente
        Dim miDSDiente As New DSDiente
        ' EjecutarSQL fills the DSDiente it is given and returns that same instance, which is then
        ' passed to Merge. The table name DIENTES makes the rows land in the typed table.
        miDSDiente.Merge(EjecutarSQL("SELECT * FROM DIENTES WHERE IdPaciente = " & IdPaciente, miDSDiente, "DIENTES"))
        Return miDSDiente

    End Function


End Class
