'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSInformeCuentaCorriente"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DSInformeCuentaCorriente
    Inherits Global.System.Data.DataSet
    
    Private tableMOVIMIENTOS As MOVIMIENTOSDataTable
    
    Private tableCUENTAS_CORRIENTES As CUENTAS_CORRIENTESDataTable
    
    Private tablePACIENTES As PACIENTESDataTable
    
    Private tableMONEDAS As MONEDASDataTable
    
    Private relationMOVIMIENTOS_CUENTAS_CORRIENTES As Global.System.Data.DataRelation
    
    Private relationCUENTAS_CORRIENTES_PACIENTES As Global.System.Data.DataRelation
    
    Private relationMONEDAS_MOVIMIENTOS As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MOVIMIENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New MOVIMIENTOSDataTable(ds.Tables("MOVIMIENTOS")))
            End If
            If (Not (ds.Tables("CUENTAS_CORRIENTES")) Is Nothing) Then
                MyBase.Tables.Add(New CUENTAS_CORRIENTESDataTable(ds.Tables("CUENTAS_CORRIENTES")))
            End If
            If (Not (ds.Tables("PACIENTES")) Is Nothing) Then
                MyBase.Tables.Add(New PACIENTESDataTable(ds.Tables("PACIENTES")))
            End If
            If (Not (ds.Tables("MONEDAS")) Is Nothing) Then
                MyBase.Tables.Add(New MONEDASDataTable(ds.Tables("MONEDAS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MOVIMIENTOS() As MOVIMIENTOSDataTable
        Get
            Return Me.tableMOVIMIENTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CUENTAS_CORRIENTES() As CUENTAS_CORRIENTESDataTable
        Get
            Return Me.tableCUENTAS_CORRIENTES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PACIENTES() As PACIENTESDataTable
        Get
            Return Me.tablePACIENTES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MONEDAS() As MONEDASDataTable
        Get
            Return Me.tableMONEDAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSInformeCuentaCorriente = CType(MyBase.Clone,DSInformeCuentaCorriente)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("MOVIMIENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New MOVIMIENTOSDataTable(ds.Tables("MOVIMIENTOS")))
            End If
            If (Not (ds.Tables("CUENTAS_CORRIENTES")) Is Nothing) Then
                MyBase.Tables.Add(New CUENTAS_CORRIENTESDataTable(ds.Tables("CUENTAS_CORRIENTES")))
            End If
            If (Not (ds.Tables("PACIENTES")) Is Nothing) Then
                MyBase.Tables.Add(New PACIENTESDataTable(ds.Tables("PACIENTES")))
            End If
            If (Not (ds.Tables("MONEDAS")) Is Nothing) Then
                MyBase.Tables.Add(New MONEDASDataTable(ds.Tables("MONEDAS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMOVIMIENTOS = CType(MyBase.Tables("MOVIMIENTOS"),MOVIMIENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMOVIMIENTOS) Is Nothing) Then
                Me.tableMOVIMIENTOS.InitVars
            End If
        End If
        Me.tableCUENTAS_CORRIENTES = CType(MyBase.Tables("CUENTAS_CORRIENTES"),CUENTAS_CORRIENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUENTAS_CORRIENTES) Is Nothing) Then
                Me.tableCUENTAS_CORRIENTES.InitVars
            End If
        End If
        Me.tablePACIENTES = CType(MyBase.Tables("PACIENTES"),PACIENTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePACIENTES) Is Nothing) Then
                Me.tablePACIENTES.InitVars
            End If
        End If
        Me.tableMONEDAS = CType(MyBase.Tables("MONEDAS"),MONEDASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMONEDAS) Is Nothing) Then
                Me.tableMONEDAS.InitVars
            End If
        End If
        Me.relationMOVIMIENTOS_CUENTAS_CORRIENTES = Me.Relations("MOVIMIENTOS_CUENTAS_CORRIENTES")
        Me.relationCUENTAS_CORRIENTES_PACIENTES = Me.Relations("CUENTAS_CORRIENTES_PACIENTES")
        Me.relationMONEDAS_MOVIMIENTOS = Me.Relations("MONEDAS_MOVIMIENTOS")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DSInformeCuentaCorriente"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSInformeCuentaCorriente.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMOVIMIENTOS = New MOVIMIENTOSDataTable()
        MyBase.Tables.Add(Me.tableMOVIMIENTOS)
        Me.tableCUENTAS_CORRIENTES = New CUENTAS_CORRIENTESDataTable()
        MyBase.Tables.Add(Me.tableCUENTAS_CORRIENTES)
        Me.tablePACIENTES = New PACIENTESDataTable()
        MyBase.Tables.Add(Me.tablePACIENTES)
        Me.tableMONEDAS = New MONEDASDataTable()
        MyBase.Tables.Add(Me.tableMONEDAS)
        Me.relationMOVIMIENTOS_CUENTAS_CORRIENTES = New Global.System.Data.DataRelation("MOVIMIENTOS_CUENTAS_CORRIENTES", New Global.System.Data.DataColumn() {Me.tableMOVIMIENTOS.IdCuentaColumn}, New Global.System.Data.DataColumn() {Me.tableCUENTAS_CORRIENTES.IdCuentaColumn}, false)
        Me.Relations.Add(Me.relationMOVIMIENTOS_CUENTAS_CORRIENTES)
        Me.relationCUENTAS_CORRIENTES_PACIENTES = New Global.System.Data.DataRelation("CUENTAS_CORRIENTES_PACIENTES", New Global.System.Data.DataColumn() {Me.tableCUENTAS_CORRIENTES.IdPacienteColumn}, New Global.System.Data.DataColumn() {Me.tablePACIENTES.IdPacienteColumn}, false)
        Me.Relations.Add(Me.relationCUENTAS_CORRIENTES_PACIENTES)
        Me.relationMONEDAS_MOVIMIENTOS = New Global.System.Data.DataRelation("MONEDAS_MOVIMIENTOS", New Global.System.Data.DataColumn() {Me.tableMONEDAS.IdMonedaColumn}, New Global.System.Data.DataColumn() {Me.tableMOVIMIENTOS.IdMonedaColumn}, false)
        Me.Relations.Add(Me.relationMONEDAS_MOVIMIENTOS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMOVIMIENTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCUENTAS_CORRIENTES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePACIENTES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMONEDAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DSInformeCuentaCorriente = New DSInformeCuentaCorriente()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub MOVIMIENTOSRowChangeEventHandler(ByVal sender As Object, ByVal e As MOVIMIENTOSRowChangeEvent)
    
    Public Delegate Sub CUENTAS_CORRIENTESRowChangeEventHandler(ByVal sender As Object, ByVal e As CUENTAS_CORRIENTESRowChangeEvent)
    
    Public Delegate Sub PACIENTESRowChangeEventHandler(ByVal sender As Object, ByVal e As PACIENTESRowChangeEvent)
    
    Public Delegate Sub MONEDASRowChangeEventHandler(ByVal sender As Object, ByVal e As MONEDASRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MOVIMIENTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of MOVIMIENTOSRow)
        
        Private columnIdMovimiento As Global.System.Data.DataColumn
        
        Private columnIdCuenta As Global.System.Data.DataColumn
        
        Private columnIdMoneda As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnDebe As Global.System.Data.DataColumn
        
        Private columnHaber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MOVIMIENTOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMoneda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DebeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HaberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MOVIMIENTOSRow
            Get
                Return CType(Me.Rows(index),MOVIMIENTOSRow)
            End Get
        End Property
        
        Public Event MOVIMIENTOSRowChanging As MOVIMIENTOSRowChangeEventHandler
        
        Public Event MOVIMIENTOSRowChanged As MOVIMIENTOSRowChangeEventHandler
        
        Public Event MOVIMIENTOSRowDeleting As MOVIMIENTOSRowChangeEventHandler
        
        Public Event MOVIMIENTOSRowDeleted As MOVIMIENTOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMOVIMIENTOSRow(ByVal row As MOVIMIENTOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMOVIMIENTOSRow(ByVal IdMovimiento As Integer, ByVal IdCuenta As Integer, ByVal parentMONEDASRowByMONEDAS_MOVIMIENTOS As MONEDASRow, ByVal Descripcion As String, ByVal Fecha As Date, ByVal Debe As Decimal, ByVal Haber As Decimal) As MOVIMIENTOSRow
            Dim rowMOVIMIENTOSRow As MOVIMIENTOSRow = CType(Me.NewRow,MOVIMIENTOSRow)
            Dim columnValuesArray() As Object = New Object() {IdMovimiento, IdCuenta, Nothing, Descripcion, Fecha, Debe, Haber}
            If (Not (parentMONEDASRowByMONEDAS_MOVIMIENTOS) Is Nothing) Then
                columnValuesArray(2) = parentMONEDASRowByMONEDAS_MOVIMIENTOS(0)
            End If
            rowMOVIMIENTOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMOVIMIENTOSRow)
            Return rowMOVIMIENTOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MOVIMIENTOSDataTable = CType(MyBase.Clone,MOVIMIENTOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MOVIMIENTOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdMovimiento = MyBase.Columns("IdMovimiento")
            Me.columnIdCuenta = MyBase.Columns("IdCuenta")
            Me.columnIdMoneda = MyBase.Columns("IdMoneda")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnDebe = MyBase.Columns("Debe")
            Me.columnHaber = MyBase.Columns("Haber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdMovimiento = New Global.System.Data.DataColumn("IdMovimiento", Global.System.Type.GetType("System.Int32"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMovimiento)
            Me.columnIdCuenta = New Global.System.Data.DataColumn("IdCuenta", Global.System.Type.GetType("System.Int32"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCuenta)
            Me.columnIdMoneda = New Global.System.Data.DataColumn("IdMoneda", Global.System.Type.GetType("System.Int32"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMoneda)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", Global.System.Type.GetType("System.DateTime"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnDebe = New Global.System.Data.DataColumn("Debe", Global.System.Type.GetType("System.Decimal"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe)
            Me.columnHaber = New Global.System.Data.DataColumn("Haber", Global.System.Type.GetType("System.Decimal"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("MOVIMIENTOSKey1", New Global.System.Data.DataColumn() {Me.columnIdMovimiento}, false))
            Me.columnIdMovimiento.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMOVIMIENTOSRow() As MOVIMIENTOSRow
            Return CType(Me.NewRow,MOVIMIENTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MOVIMIENTOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MOVIMIENTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MOVIMIENTOSRowChangedEvent) Is Nothing) Then
                RaiseEvent MOVIMIENTOSRowChanged(Me, New MOVIMIENTOSRowChangeEvent(CType(e.Row,MOVIMIENTOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MOVIMIENTOSRowChangingEvent) Is Nothing) Then
                RaiseEvent MOVIMIENTOSRowChanging(Me, New MOVIMIENTOSRowChangeEvent(CType(e.Row,MOVIMIENTOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MOVIMIENTOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent MOVIMIENTOSRowDeleted(Me, New MOVIMIENTOSRowChangeEvent(CType(e.Row,MOVIMIENTOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MOVIMIENTOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent MOVIMIENTOSRowDeleting(Me, New MOVIMIENTOSRowChangeEvent(CType(e.Row,MOVIMIENTOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMOVIMIENTOSRow(ByVal row As MOVIMIENTOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSInformeCuentaCorriente = New DSInformeCuentaCorriente()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MOVIMIENTOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CUENTAS_CORRIENTESDataTable
        Inherits Global.System.Data.TypedTableBase(Of CUENTAS_CORRIENTESRow)
        
        Private columnIdCuenta As Global.System.Data.DataColumn
        
        Private columnIdPaciente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CUENTAS_CORRIENTES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdPacienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPaciente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CUENTAS_CORRIENTESRow
            Get
                Return CType(Me.Rows(index),CUENTAS_CORRIENTESRow)
            End Get
        End Property
        
        Public Event CUENTAS_CORRIENTESRowChanging As CUENTAS_CORRIENTESRowChangeEventHandler
        
        Public Event CUENTAS_CORRIENTESRowChanged As CUENTAS_CORRIENTESRowChangeEventHandler
        
        Public Event CUENTAS_CORRIENTESRowDeleting As CUENTAS_CORRIENTESRowChangeEventHandler
        
        Public Event CUENTAS_CORRIENTESRowDeleted As CUENTAS_CORRIENTESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCUENTAS_CORRIENTESRow(ByVal row As CUENTAS_CORRIENTESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCUENTAS_CORRIENTESRow(ByVal parentMOVIMIENTOSRowByMOVIMIENTOS_CUENTAS_CORRIENTES As MOVIMIENTOSRow, ByVal IdPaciente As Integer) As CUENTAS_CORRIENTESRow
            Dim rowCUENTAS_CORRIENTESRow As CUENTAS_CORRIENTESRow = CType(Me.NewRow,CUENTAS_CORRIENTESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IdPaciente}
            If (Not (parentMOVIMIENTOSRowByMOVIMIENTOS_CUENTAS_CORRIENTES) Is Nothing) Then
                columnValuesArray(0) = parentMOVIMIENTOSRowByMOVIMIENTOS_CUENTAS_CORRIENTES(1)
            End If
            rowCUENTAS_CORRIENTESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCUENTAS_CORRIENTESRow)
            Return rowCUENTAS_CORRIENTESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CUENTAS_CORRIENTESDataTable = CType(MyBase.Clone,CUENTAS_CORRIENTESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CUENTAS_CORRIENTESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdCuenta = MyBase.Columns("IdCuenta")
            Me.columnIdPaciente = MyBase.Columns("IdPaciente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdCuenta = New Global.System.Data.DataColumn("IdCuenta", Global.System.Type.GetType("System.Int32"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCuenta)
            Me.columnIdPaciente = New Global.System.Data.DataColumn("IdPaciente", Global.System.Type.GetType("System.Int32"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPaciente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CUENTAS_CORRIENTESKey1", New Global.System.Data.DataColumn() {Me.columnIdCuenta}, false))
            Me.columnIdCuenta.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCUENTAS_CORRIENTESRow() As CUENTAS_CORRIENTESRow
            Return CType(Me.NewRow,CUENTAS_CORRIENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CUENTAS_CORRIENTESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CUENTAS_CORRIENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CUENTAS_CORRIENTESRowChangedEvent) Is Nothing) Then
                RaiseEvent CUENTAS_CORRIENTESRowChanged(Me, New CUENTAS_CORRIENTESRowChangeEvent(CType(e.Row,CUENTAS_CORRIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CUENTAS_CORRIENTESRowChangingEvent) Is Nothing) Then
                RaiseEvent CUENTAS_CORRIENTESRowChanging(Me, New CUENTAS_CORRIENTESRowChangeEvent(CType(e.Row,CUENTAS_CORRIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CUENTAS_CORRIENTESRowDeletedEvent) Is Nothing) Then
                RaiseEvent CUENTAS_CORRIENTESRowDeleted(Me, New CUENTAS_CORRIENTESRowChangeEvent(CType(e.Row,CUENTAS_CORRIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CUENTAS_CORRIENTESRowDeletingEvent) Is Nothing) Then
                RaiseEvent CUENTAS_CORRIENTESRowDeleting(Me, New CUENTAS_CORRIENTESRowChangeEvent(CType(e.Row,CUENTAS_CORRIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCUENTAS_CORRIENTESRow(ByVal row As CUENTAS_CORRIENTESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSInformeCuentaCorriente = New DSInformeCuentaCorriente()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CUENTAS_CORRIENTESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PACIENTESDataTable
        Inherits Global.System.Data.TypedTableBase(Of PACIENTESRow)
        
        Private columnIdPaciente As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnApellido As Global.System.Data.DataColumn
        
        Private columnCi As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnCelular As Global.System.Data.DataColumn
        
        Private columnMail As Global.System.Data.DataColumn
        
        Private columnFechaNac As Global.System.Data.DataColumn
        
        Private columnAlteracionesSistemicas As Global.System.Data.DataColumn
        
        Private columnTomaMedicamentos As Global.System.Data.DataColumn
        
        Private columnAlteracionesMusculares As Global.System.Data.DataColumn
        
        Private columnAlteracionesArticulares As Global.System.Data.DataColumn
        
        Private columnExamenExtrabucal As Global.System.Data.DataColumn
        
        Private columnEstadoGingivoPeriodonta As Global.System.Data.DataColumn
        
        Private columnEstadoOclusion As Global.System.Data.DataColumn
        
        Private columnProtesis As Global.System.Data.DataColumn
        
        Private columnIdConvenio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PACIENTES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdPacienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPaciente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApellidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CelularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaNacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaNac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlteracionesSistemicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlteracionesSistemicas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TomaMedicamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTomaMedicamentos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlteracionesMuscularesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlteracionesMusculares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlteracionesArticularesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlteracionesArticulares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExamenExtrabucalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExamenExtrabucal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoGingivoPeriodontaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoGingivoPeriodonta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoOclusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoOclusion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProtesisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtesis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdConvenioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdConvenio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PACIENTESRow
            Get
                Return CType(Me.Rows(index),PACIENTESRow)
            End Get
        End Property
        
        Public Event PACIENTESRowChanging As PACIENTESRowChangeEventHandler
        
        Public Event PACIENTESRowChanged As PACIENTESRowChangeEventHandler
        
        Public Event PACIENTESRowDeleting As PACIENTESRowChangeEventHandler
        
        Public Event PACIENTESRowDeleted As PACIENTESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPACIENTESRow(ByVal row As PACIENTESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPACIENTESRow(ByVal parentCUENTAS_CORRIENTESRowByCUENTAS_CORRIENTES_PACIENTES As CUENTAS_CORRIENTESRow, ByVal Nombre As String, ByVal Apellido As String, ByVal Ci As String, ByVal Direccion As String, ByVal Telefono As String, ByVal Celular As String, ByVal Mail As String, ByVal FechaNac As Date, ByVal AlteracionesSistemicas As String, ByVal TomaMedicamentos As String, ByVal AlteracionesMusculares As String, ByVal AlteracionesArticulares As String, ByVal ExamenExtrabucal As String, ByVal EstadoGingivoPeriodonta As String, ByVal EstadoOclusion As String, ByVal Protesis As String, ByVal IdConvenio As Integer) As PACIENTESRow
            Dim rowPACIENTESRow As PACIENTESRow = CType(Me.NewRow,PACIENTESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nombre, Apellido, Ci, Direccion, Telefono, Celular, Mail, FechaNac, AlteracionesSistemicas, TomaMedicamentos, AlteracionesMusculares, AlteracionesArticulares, ExamenExtrabucal, EstadoGingivoPeriodonta, EstadoOclusion, Protesis, IdConvenio}
            If (Not (parentCUENTAS_CORRIENTESRowByCUENTAS_CORRIENTES_PACIENTES) Is Nothing) Then
                columnValuesArray(0) = parentCUENTAS_CORRIENTESRowByCUENTAS_CORRIENTES_PACIENTES(1)
            End If
            rowPACIENTESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPACIENTESRow)
            Return rowPACIENTESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PACIENTESDataTable = CType(MyBase.Clone,PACIENTESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PACIENTESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdPaciente = MyBase.Columns("IdPaciente")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnApellido = MyBase.Columns("Apellido")
            Me.columnCi = MyBase.Columns("Ci")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnCelular = MyBase.Columns("Celular")
            Me.columnMail = MyBase.Columns("Mail")
            Me.columnFechaNac = MyBase.Columns("FechaNac")
            Me.columnAlteracionesSistemicas = MyBase.Columns("AlteracionesSistemicas")
            Me.columnTomaMedicamentos = MyBase.Columns("TomaMedicamentos")
            Me.columnAlteracionesMusculares = MyBase.Columns("AlteracionesMusculares")
            Me.columnAlteracionesArticulares = MyBase.Columns("AlteracionesArticulares")
            Me.columnExamenExtrabucal = MyBase.Columns("ExamenExtrabucal")
            Me.columnEstadoGingivoPeriodonta = MyBase.Columns("EstadoGingivoPeriodonta")
            Me.columnEstadoOclusion = MyBase.Columns("EstadoOclusion")
            Me.columnProtesis = MyBase.Columns("Protesis")
            Me.columnIdConvenio = MyBase.Columns("IdConvenio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdPaciente = New Global.System.Data.DataColumn("IdPaciente", Global.System.Type.GetType("System.Int32"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPaciente)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnApellido = New Global.System.Data.DataColumn("Apellido", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellido)
            Me.columnCi = New Global.System.Data.DataColumn("Ci", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCi)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnCelular = New Global.System.Data.DataColumn("Celular", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelular)
            Me.columnMail = New Global.System.Data.DataColumn("Mail", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail)
            Me.columnFechaNac = New Global.System.Data.DataColumn("FechaNac", Global.System.Type.GetType("System.DateTime"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaNac)
            Me.columnAlteracionesSistemicas = New Global.System.Data.DataColumn("AlteracionesSistemicas", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlteracionesSistemicas)
            Me.columnTomaMedicamentos = New Global.System.Data.DataColumn("TomaMedicamentos", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTomaMedicamentos)
            Me.columnAlteracionesMusculares = New Global.System.Data.DataColumn("AlteracionesMusculares", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlteracionesMusculares)
            Me.columnAlteracionesArticulares = New Global.System.Data.DataColumn("AlteracionesArticulares", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlteracionesArticulares)
            Me.columnExamenExtrabucal = New Global.System.Data.DataColumn("ExamenExtrabucal", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExamenExtrabucal)
            Me.columnEstadoGingivoPeriodonta = New Global.System.Data.DataColumn("EstadoGingivoPeriodonta", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoGingivoPeriodonta)
            Me.columnEstadoOclusion = New Global.System.Data.DataColumn("EstadoOclusion", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoOclusion)
            Me.columnProtesis = New Global.System.Data.DataColumn("Protesis", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtesis)
            Me.columnIdConvenio = New Global.System.Data.DataColumn("IdConvenio", Global.System.Type.GetType("System.Int32"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdConvenio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PACIENTESKey1", New Global.System.Data.DataColumn() {Me.columnIdPaciente}, false))
            Me.columnIdPaciente.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPACIENTESRow() As PACIENTESRow
            Return CType(Me.NewRow,PACIENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PACIENTESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PACIENTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PACIENTESRowChangedEvent) Is Nothing) Then
                RaiseEvent PACIENTESRowChanged(Me, New PACIENTESRowChangeEvent(CType(e.Row,PACIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PACIENTESRowChangingEvent) Is Nothing) Then
                RaiseEvent PACIENTESRowChanging(Me, New PACIENTESRowChangeEvent(CType(e.Row,PACIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PACIENTESRowDeletedEvent) Is Nothing) Then
                RaiseEvent PACIENTESRowDeleted(Me, New PACIENTESRowChangeEvent(CType(e.Row,PACIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PACIENTESRowDeletingEvent) Is Nothing) Then
                RaiseEvent PACIENTESRowDeleting(Me, New PACIENTESRowChangeEvent(CType(e.Row,PACIENTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePACIENTESRow(ByVal row As PACIENTESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSInformeCuentaCorriente = New DSInformeCuentaCorriente()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PACIENTESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MONEDASDataTable
        Inherits Global.System.Data.TypedTableBase(Of MONEDASRow)
        
        Private columnIdMoneda As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MONEDAS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMoneda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MONEDASRow
            Get
                Return CType(Me.Rows(index),MONEDASRow)
            End Get
        End Property
        
        Public Event MONEDASRowChanging As MONEDASRowChangeEventHandler
        
        Public Event MONEDASRowChanged As MONEDASRowChangeEventHandler
        
        Public Event MONEDASRowDeleting As MONEDASRowChangeEventHandler
        
        Public Event MONEDASRowDeleted As MONEDASRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMONEDASRow(ByVal row As MONEDASRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMONEDASRow(ByVal IdMoneda As Integer, ByVal Nombre As String) As MONEDASRow
            Dim rowMONEDASRow As MONEDASRow = CType(Me.NewRow,MONEDASRow)
            Dim columnValuesArray() As Object = New Object() {IdMoneda, Nombre}
            rowMONEDASRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMONEDASRow)
            Return rowMONEDASRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MONEDASDataTable = CType(MyBase.Clone,MONEDASDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MONEDASDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdMoneda = MyBase.Columns("IdMoneda")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdMoneda = New Global.System.Data.DataColumn("IdMoneda", Global.System.Type.GetType("System.Int32"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMoneda)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", Global.System.Type.GetType("System.String"), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("MONEDASKey1", New Global.System.Data.DataColumn() {Me.columnIdMoneda}, false))
            Me.columnIdMoneda.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMONEDASRow() As MONEDASRow
            Return CType(Me.NewRow,MONEDASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MONEDASRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MONEDASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MONEDASRowChangedEvent) Is Nothing) Then
                RaiseEvent MONEDASRowChanged(Me, New MONEDASRowChangeEvent(CType(e.Row,MONEDASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MONEDASRowChangingEvent) Is Nothing) Then
                RaiseEvent MONEDASRowChanging(Me, New MONEDASRowChangeEvent(CType(e.Row,MONEDASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MONEDASRowDeletedEvent) Is Nothing) Then
                RaiseEvent MONEDASRowDeleted(Me, New MONEDASRowChangeEvent(CType(e.Row,MONEDASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MONEDASRowDeletingEvent) Is Nothing) Then
                RaiseEvent MONEDASRowDeleting(Me, New MONEDASRowChangeEvent(CType(e.Row,MONEDASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMONEDASRow(ByVal row As MONEDASRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSInformeCuentaCorriente = New DSInformeCuentaCorriente()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MONEDASDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MOVIMIENTOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMOVIMIENTOS As MOVIMIENTOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMOVIMIENTOS = CType(Me.Table,MOVIMIENTOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdMovimiento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMOVIMIENTOS.IdMovimientoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdMovimiento' de la tabla 'MOVIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOVIMIENTOS.IdMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdCuenta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMOVIMIENTOS.IdCuentaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdCuenta' de la tabla 'MOVIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOVIMIENTOS.IdCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdMoneda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMOVIMIENTOS.IdMonedaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdMoneda' de la tabla 'MOVIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOVIMIENTOS.IdMonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMOVIMIENTOS.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'MOVIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOVIMIENTOS.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMOVIMIENTOS.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'MOVIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOVIMIENTOS.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOVIMIENTOS.DebeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Debe' de la tabla 'MOVIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOVIMIENTOS.DebeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Haber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMOVIMIENTOS.HaberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Haber' de la tabla 'MOVIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMOVIMIENTOS.HaberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEDASRow() As MONEDASRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MONEDAS_MOVIMIENTOS")),MONEDASRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MONEDAS_MOVIMIENTOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdMovimientoNull() As Boolean
            Return Me.IsNull(Me.tableMOVIMIENTOS.IdMovimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdMovimientoNull()
            Me(Me.tableMOVIMIENTOS.IdMovimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdCuentaNull() As Boolean
            Return Me.IsNull(Me.tableMOVIMIENTOS.IdCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdCuentaNull()
            Me(Me.tableMOVIMIENTOS.IdCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdMonedaNull() As Boolean
            Return Me.IsNull(Me.tableMOVIMIENTOS.IdMonedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdMonedaNull()
            Me(Me.tableMOVIMIENTOS.IdMonedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMOVIMIENTOS.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tableMOVIMIENTOS.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableMOVIMIENTOS.FechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaNull()
            Me(Me.tableMOVIMIENTOS.FechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDebeNull() As Boolean
            Return Me.IsNull(Me.tableMOVIMIENTOS.DebeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDebeNull()
            Me(Me.tableMOVIMIENTOS.DebeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaberNull() As Boolean
            Return Me.IsNull(Me.tableMOVIMIENTOS.HaberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaberNull()
            Me(Me.tableMOVIMIENTOS.HaberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCUENTAS_CORRIENTESRows() As CUENTAS_CORRIENTESRow()
            If (Me.Table.ChildRelations("MOVIMIENTOS_CUENTAS_CORRIENTES") Is Nothing) Then
                Return New CUENTAS_CORRIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MOVIMIENTOS_CUENTAS_CORRIENTES")),CUENTAS_CORRIENTESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CUENTAS_CORRIENTESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCUENTAS_CORRIENTES As CUENTAS_CORRIENTESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCUENTAS_CORRIENTES = CType(Me.Table,CUENTAS_CORRIENTESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdCuenta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCUENTAS_CORRIENTES.IdCuentaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdCuenta' de la tabla 'CUENTAS_CORRIENTES' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUENTAS_CORRIENTES.IdCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdPaciente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCUENTAS_CORRIENTES.IdPacienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdPaciente' de la tabla 'CUENTAS_CORRIENTES' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUENTAS_CORRIENTES.IdPacienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOVIMIENTOSRow() As MOVIMIENTOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MOVIMIENTOS_CUENTAS_CORRIENTES")),MOVIMIENTOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MOVIMIENTOS_CUENTAS_CORRIENTES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdCuentaNull() As Boolean
            Return Me.IsNull(Me.tableCUENTAS_CORRIENTES.IdCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdCuentaNull()
            Me(Me.tableCUENTAS_CORRIENTES.IdCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdPacienteNull() As Boolean
            Return Me.IsNull(Me.tableCUENTAS_CORRIENTES.IdPacienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdPacienteNull()
            Me(Me.tableCUENTAS_CORRIENTES.IdPacienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPACIENTESRows() As PACIENTESRow()
            If (Me.Table.ChildRelations("CUENTAS_CORRIENTES_PACIENTES") Is Nothing) Then
                Return New PACIENTESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CUENTAS_CORRIENTES_PACIENTES")),PACIENTESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PACIENTESRow
        Inherits Global.System.Data.DataRow
        
        Private tablePACIENTES As PACIENTESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePACIENTES = CType(Me.Table,PACIENTESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdPaciente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.IdPacienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdPaciente' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.IdPacienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apellido() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.ApellidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Apellido' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.ApellidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ci() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.CiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ci' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.CiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Celular() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.CelularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Celular' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.CelularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Mail' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.MailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaNac() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.FechaNacColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaNac' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.FechaNacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlteracionesSistemicas() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.AlteracionesSistemicasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlteracionesSistemicas' de la tabla 'PACIENTES' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.AlteracionesSistemicasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TomaMedicamentos() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.TomaMedicamentosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TomaMedicamentos' de la tabla 'PACIENTES' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.TomaMedicamentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlteracionesMusculares() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.AlteracionesMuscularesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlteracionesMusculares' de la tabla 'PACIENTES' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.AlteracionesMuscularesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlteracionesArticulares() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.AlteracionesArticularesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlteracionesArticulares' de la tabla 'PACIENTES' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.AlteracionesArticularesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExamenExtrabucal() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.ExamenExtrabucalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ExamenExtrabucal' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.ExamenExtrabucalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoGingivoPeriodonta() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.EstadoGingivoPeriodontaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoGingivoPeriodonta' de la tabla 'PACIENTES' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.EstadoGingivoPeriodontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoOclusion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.EstadoOclusionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoOclusion' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.EstadoOclusionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protesis() As String
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.ProtesisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Protesis' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.ProtesisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdConvenio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePACIENTES.IdConvenioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdConvenio' de la tabla 'PACIENTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePACIENTES.IdConvenioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUENTAS_CORRIENTESRow() As CUENTAS_CORRIENTESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CUENTAS_CORRIENTES_PACIENTES")),CUENTAS_CORRIENTESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CUENTAS_CORRIENTES_PACIENTES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdPacienteNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.IdPacienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdPacienteNull()
            Me(Me.tablePACIENTES.IdPacienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tablePACIENTES.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.ApellidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoNull()
            Me(Me.tablePACIENTES.ApellidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCiNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.CiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCiNull()
            Me(Me.tablePACIENTES.CiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tablePACIENTES.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.TelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoNull()
            Me(Me.tablePACIENTES.TelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCelularNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.CelularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCelularNull()
            Me(Me.tablePACIENTES.CelularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMailNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.MailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMailNull()
            Me(Me.tablePACIENTES.MailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaNacNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.FechaNacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaNacNull()
            Me(Me.tablePACIENTES.FechaNacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlteracionesSistemicasNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.AlteracionesSistemicasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlteracionesSistemicasNull()
            Me(Me.tablePACIENTES.AlteracionesSistemicasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTomaMedicamentosNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.TomaMedicamentosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTomaMedicamentosNull()
            Me(Me.tablePACIENTES.TomaMedicamentosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlteracionesMuscularesNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.AlteracionesMuscularesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlteracionesMuscularesNull()
            Me(Me.tablePACIENTES.AlteracionesMuscularesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlteracionesArticularesNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.AlteracionesArticularesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlteracionesArticularesNull()
            Me(Me.tablePACIENTES.AlteracionesArticularesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExamenExtrabucalNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.ExamenExtrabucalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExamenExtrabucalNull()
            Me(Me.tablePACIENTES.ExamenExtrabucalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoGingivoPeriodontaNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.EstadoGingivoPeriodontaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoGingivoPeriodontaNull()
            Me(Me.tablePACIENTES.EstadoGingivoPeriodontaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoOclusionNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.EstadoOclusionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoOclusionNull()
            Me(Me.tablePACIENTES.EstadoOclusionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtesisNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.ProtesisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtesisNull()
            Me(Me.tablePACIENTES.ProtesisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdConvenioNull() As Boolean
            Return Me.IsNull(Me.tablePACIENTES.IdConvenioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdConvenioNull()
            Me(Me.tablePACIENTES.IdConvenioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MONEDASRow
        Inherits Global.System.Data.DataRow
        
        Private tableMONEDAS As MONEDASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMONEDAS = CType(Me.Table,MONEDASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdMoneda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMONEDAS.IdMonedaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdMoneda' de la tabla 'MONEDAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMONEDAS.IdMonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMONEDAS.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'MONEDAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMONEDAS.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdMonedaNull() As Boolean
            Return Me.IsNull(Me.tableMONEDAS.IdMonedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdMonedaNull()
            Me(Me.tableMONEDAS.IdMonedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableMONEDAS.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableMONEDAS.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMOVIMIENTOSRows() As MOVIMIENTOSRow()
            If (Me.Table.ChildRelations("MONEDAS_MOVIMIENTOS") Is Nothing) Then
                Return New MOVIMIENTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MONEDAS_MOVIMIENTOS")),MOVIMIENTOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MOVIMIENTOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MOVIMIENTOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MOVIMIENTOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MOVIMIENTOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CUENTAS_CORRIENTESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CUENTAS_CORRIENTESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CUENTAS_CORRIENTESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CUENTAS_CORRIENTESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PACIENTESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PACIENTESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PACIENTESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PACIENTESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MONEDASRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MONEDASRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MONEDASRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MONEDASRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
