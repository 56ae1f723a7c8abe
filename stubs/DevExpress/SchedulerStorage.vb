' Stand-in for DevExpress.XtraScheduler.SchedulerStorage and its appointment storage, mappings, labels and
' statuses (DevExpress WinForms suite): no package registry serves DevExpress. The storage builds its
' appointments from DataSource/DataMember with the mappings and custom-field mappings, and writes the
' appointments' changes back to their rows, as a bound storage does.
Imports System.ComponentModel
Imports System.Globalization

Namespace DevExpress.XtraScheduler

    Public Class AppointmentMappingInfo
        Public Property Start As String = ""
        Public Property [End] As String = ""
        Public Property Subject As String = ""
        Public Property Description As String = ""
        Public Property Label As String = ""
        Public Property Status As String = ""
        Public Property ResourceId As String = ""
    End Class

    Public Class AppointmentCustomFieldMapping
        Public Sub New(ByVal name As String, ByVal member As String)
            Me.Name = name
            Me.Member = member
        End Sub

        Public Property Name As String
        Public Property Member As String
    End Class

    Public Class AppointmentCustomFieldMappingCollection
        Inherits System.Collections.ObjectModel.Collection(Of AppointmentCustomFieldMapping)

        ''' <summary>Columna de la fila que guarda el campo, o Nothing si no hay mapeo.</summary>
        Public Function BuscarColumna(ByVal nombre As String) As String
            For Each m As AppointmentCustomFieldMapping In Me
                If String.Equals(m.Name, nombre, StringComparison.OrdinalIgnoreCase) Then Return m.Member
            Next
            Return Nothing
        End Function
    End Class

    Public Class AppointmentLabel
        Public Sub New(ByVal color As Color, ByVal displayName As String, ByVal menuCaption As String)
            Me.Color = color
            Me.DisplayName = displayName
            Me.MenuCaption = menuCaption
        End Sub

        Public Sub New(ByVal displayName As String)
            Me.New(Color.White, displayName, displayName)
        End Sub

        Public Property Color As Color
        Public Property DisplayName As String
        Public Property MenuCaption As String
    End Class

    Public Class AppointmentLabelCollection
        Inherits System.Collections.ObjectModel.Collection(Of AppointmentLabel)
    End Class

    Public Class AppointmentStatus
        Public Sub New(ByVal type As AppointmentStatusType, ByVal color As Color, ByVal displayName As String, ByVal menuCaption As String)
            Me.Type = type
            Me.Color = color
            Me.DisplayName = displayName
            Me.MenuCaption = menuCaption
        End Sub

        Public Sub New(ByVal type As AppointmentStatusType, ByVal displayName As String, ByVal menuCaption As String)
            Me.New(type, Color.White, displayName, menuCaption)
        End Sub

        Public Property Type As AppointmentStatusType
        Public Property Color As Color
        Public Property DisplayName As String
        Public Property MenuCaption As String
    End Class

    Public Class AppointmentStatusCollection
        Inherits System.Collections.ObjectModel.Collection(Of AppointmentStatus)
    End Class

    ''' <summary>Campos propios de una cita, leídos y escritos en su fila por los mapeos.</summary>
    Public Class CustomFieldCollection
        Private ReadOnly cita As Appointment
        Private ReadOnly valores As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal cita As Appointment)
            Me.cita = cita
        End Sub

        Default Public Property Item(ByVal name As String) As Object
            Get
                Dim columna As String = cita.Mapeos(name)
                If cita.Fila IsNot Nothing AndAlso columna IsNot Nothing AndAlso cita.Fila.Table.Columns.Contains(columna) Then
                    Return cita.Fila(columna)
                End If
                Dim valor As Object = Nothing
                valores.TryGetValue(name, valor)
                Return valor
            End Get
            Set(ByVal value As Object)
                Dim columna As String = cita.Mapeos(name)
                If cita.Fila IsNot Nothing AndAlso columna IsNot Nothing AndAlso cita.Fila.Table.Columns.Contains(columna) Then
                    cita.Fila(columna) = If(value, DBNull.Value)
                Else
                    valores(name) = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>Una cita del scheduler. Si viene de una fila, sus propiedades leen y escriben esa fila.</summary>
    Public Class Appointment
        Friend ReadOnly Fila As DataRow
        Private ReadOnly almacen As AppointmentStorage
        Private elInicio As DateTime
        Private elFin As DateTime
        Private elAsunto As String = ""
        Private laEtiqueta As Integer
        Private elEstado As Integer

        Friend Sub New(ByVal almacen As AppointmentStorage, ByVal fila As DataRow)
            Me.almacen = almacen
            Me.Fila = fila
            CustomFields = New CustomFieldCollection(Me)
        End Sub

        Public Sub New()
            Me.New(Nothing, Nothing)
        End Sub

        Public Sub New(ByVal start As DateTime, ByVal [end] As DateTime, ByVal subject As String)
            Me.New()
            elInicio = start
            elFin = [end]
            elAsunto = subject
        End Sub

        Public ReadOnly Property CustomFields As CustomFieldCollection
        Public Property ResourceId As Object
        Public Property AllDay As Boolean

        Friend Function Mapeos(ByVal campo As String) As String
            If almacen Is Nothing Then Return Nothing
            Return almacen.CustomFieldMappings.BuscarColumna(campo)
        End Function

        Private Function Columna(ByVal nombre As String) As String
            If Fila Is Nothing OrElse String.IsNullOrEmpty(nombre) OrElse Not Fila.Table.Columns.Contains(nombre) Then Return Nothing
            Return nombre
        End Function

        Public Property Start As DateTime
            Get
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.Start))
                If c Is Nothing Then Return elInicio
                Return AFecha(Fila(c))
            End Get
            Set(ByVal value As DateTime)
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.Start))
                If c Is Nothing Then elInicio = value Else EscribirFecha(c, value)
            End Set
        End Property

        Public Property [End] As DateTime
            Get
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.End))
                If c Is Nothing Then Return elFin
                Return AFecha(Fila(c))
            End Get
            Set(ByVal value As DateTime)
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.End))
                If c Is Nothing Then elFin = value Else EscribirFecha(c, value)
            End Set
        End Property

        Public Property Subject As String
            Get
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.Subject))
                If c Is Nothing Then Return elAsunto
                Return If(IsDBNull(Fila(c)), "", Fila(c).ToString)
            End Get
            Set(ByVal value As String)
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.Subject))
                If c Is Nothing Then elAsunto = value Else Fila(c) = value
            End Set
        End Property

        Public Property LabelId As Integer
            Get
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.Label))
                If c Is Nothing Then Return laEtiqueta
                Return AEntero(Fila(c))
            End Get
            Set(ByVal value As Integer)
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.Label))
                If c Is Nothing Then laEtiqueta = value Else Fila(c) = value
            End Set
        End Property

        Public Property StatusId As Integer
            Get
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.Status))
                If c Is Nothing Then Return elEstado
                Return AEntero(Fila(c))
            End Get
            Set(ByVal value As Integer)
                Dim c As String = Columna(If(almacen Is Nothing, Nothing, almacen.Mappings.Status))
                If c Is Nothing Then elEstado = value Else Fila(c) = value
            End Set
        End Property

        Public ReadOnly Property Duration As TimeSpan
            Get
                Return Me.End - Me.Start
            End Get
        End Property

        ''' <summary>Copia suelta (sin fila) con los mismos datos, para los argumentos de arrastre.</summary>
        Friend Function Copiar() As Appointment
            Dim copia As New Appointment(Me.Start, Me.End, Me.Subject)
            copia.LabelId = Me.LabelId
            copia.StatusId = Me.StatusId
            copia.ResourceId = Me.ResourceId
            If almacen IsNot Nothing Then
                For Each m As AppointmentCustomFieldMapping In almacen.CustomFieldMappings
                    copia.CustomFields(m.Name) = Me.CustomFields(m.Name)
                Next
            End If
            Return copia
        End Function

        Private Sub EscribirFecha(ByVal c As String, ByVal valor As DateTime)
            If Fila.Table.Columns(c).DataType Is GetType(String) Then
                Fila(c) = valor.ToString("yyyy-M-d HH:mm:ss", CultureInfo.InvariantCulture)
            Else
                Fila(c) = valor
            End If
        End Sub

        Private Shared Function AFecha(ByVal valor As Object) As DateTime
            If valor Is Nothing OrElse IsDBNull(valor) Then Return DateTime.MinValue
            If TypeOf valor Is DateTime Then Return CType(valor, DateTime)
            Dim fecha As DateTime
            If DateTime.TryParse(valor.ToString, CultureInfo.InvariantCulture, DateTimeStyles.None, fecha) Then Return fecha
            If DateTime.TryParse(valor.ToString, fecha) Then Return fecha
            Return DateTime.MinValue
        End Function

        Private Shared Function AEntero(ByVal valor As Object) As Integer
            If valor Is Nothing OrElse IsDBNull(valor) Then Return 0
            Dim n As Integer
            Integer.TryParse(valor.ToString, n)
            Return n
        End Function
    End Class

    ''' <summary>Las citas del almacén, armadas desde DataSource/DataMember con los mapeos.</summary>
    Public Class AppointmentStorage
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of Appointment)

        Private ReadOnly dueño As SchedulerStorage
        Private elOrigen As Object
        Private elMiembro As String = ""

        Friend Sub New(ByVal dueño As SchedulerStorage)
            ' The base is a read-only collection with no Add, so in this stub appointments exist
            ' only as rows of DataSource. DevExpress's AppointmentStorage also lets code add
            ' appointments through Add.
            MyBase.New(New List(Of Appointment))
            Me.dueño = dueño
        End Sub

        Public ReadOnly Property Mappings As New AppointmentMappingInfo
        Public ReadOnly Property CustomFieldMappings As New AppointmentCustomFieldMappingCollection
        Public ReadOnly Property Labels As New AppointmentLabelCollection
        Public ReadOnly Property Statuses As New AppointmentStatusCollection
        Public Property DateSaving As DateSavingType = DateSavingType.LocalTime

        Public Property DataSource As Object
            Get
                Return elOrigen
            End Get
            Set(ByVal value As Object)
                elOrigen = value
                dueño.RefreshData()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return elMiembro
            End Get
            Set(ByVal value As String)
                elMiembro = value
                dueño.RefreshData()
            End Set
        End Property

        ''' <summary>La tabla de origen: la tabla dada, o la de nombre DataMember dentro del DataSet.</summary>
        Private Function TablaOrigen() As DataTable
            If TypeOf elOrigen Is DataTable Then Return CType(elOrigen, DataTable)
            If TypeOf elOrigen Is DataView Then Return CType(elOrigen, DataView).Table
            Dim ds As DataSet = TryCast(elOrigen, DataSet)
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return Nothing
            If String.IsNullOrEmpty(elMiembro) Then Return ds.Tables(0)
            Return ds.Tables(elMiembro)
        End Function

        Friend Sub Recargar()
            Items.Clear()
            Dim tabla As DataTable = TablaOrigen()
            If tabla Is Nothing Then Exit Sub
            For Each fila As DataRow In tabla.Rows
                If fila.RowState <> DataRowState.Deleted Then Items.Add(New Appointment(Me, fila))
            Next
        End Sub
    End Class

    Public Class ResourceStorage
        Public Property ColorSaving As ColorSavingType = ColorSavingType.OleColor
    End Class

    Public Class SchedulerStorage
        Inherits System.ComponentModel.Component
        Implements ISupportInitialize

        Public Event StorageChanged As EventHandler

        Public Sub New()
            Appointments = New AppointmentStorage(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Appointments As AppointmentStorage
        Public ReadOnly Property Resources As New ResourceStorage

        ''' <summary>Vuelve a leer las citas de su origen de datos y avisa a los controles que la muestran.</summary>
        Public Sub RefreshData()
            Appointments.Recargar()
            RaiseEvent StorageChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit are empty here, so nothing is held back during designer
        ''' initialization and each DataSource or DataMember assignment reloads at once.
        ''' DevExpress's storage defers that work until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
