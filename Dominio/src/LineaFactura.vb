''' <summary>
''' Holds one invoice line in mutable fields behind properties that mirror the invoice_item columns,
''' which FuncionesGestion.agregarLineaFactura writes and CargarLineasFactura reads back. Each new
''' instance starts with type custon, task void, status pending_payment and quantity 1. A line built
''' with the five-argument constructor, which sets only invoice id, title, price and both dates, is
''' therefore inserted with those defaults. The empty constructor keeps the same defaults and leaves
''' id, invoice id, title and price at zero or Nothing, and the loader then fills all ten properties
''' from a row. The id stays 0 until agregarLineaFactura stores the value returned for the insert.
''' </summary>
Public Class LineaFactura
    Dim id As Integer
    Dim invoice_id As Integer
    Dim type As String = "custon"
    Dim task As String = "void"
    Dim status As String = "pending_payment"
    Dim title As String
    Dim quantity As Integer = 1
    Dim price As Decimal
    Dim created_at As Date
    Dim updated_at As Date
    ''' atributos por id
    Property pId() As Integer
        Get
            Return id
        End Get
        Set(ByVal value As Integer)
            id = value
        End Set
    End Property
    ''' atributos por invoice_id
    Property pInvoice_id() As Integer
        Get
            Return invoice_id
        End Get
        Set(ByVal value As Integer)
            invoice_id = value
        End Set
    End Property
    ''' atributos por type
    Property pType() As String
        Get
            Return type
        End Get
        Set(ByVal value As String)
            type = value
        End Set
    End Property
    ''' atributos por task
    Property ptask() As String
        Get
            Return task
        End Get
        Set(ByVal value As String)
            task = value
        End Set
    End Property
    ''' atributos por status
    Property pstatus() As String
        Get
            Return status
        End Get
        Set(ByVal value As String)
            status = value
        End Set
    End Property
    ''' atributos por title
    Property ptitle() As String
        Get
            Return title
        End Get
        Set(ByVal value As String)
            title = value
        End Set
    End Property
    ''' atributos por quantity
    Property pquantity() As Integer
        Get
            Return quantity
        End Get
        Set(ByVal value As Integer)
            quantity = value
        End Set
    End Property
    ''' atributos por price
    Property pprice() As Decimal
        Get
            Return price
        End Get
        Set(ByVal value As Decimal)
            price = value
        End Set
    End Property
    ''' atributos por created_at
    Property pCreated_at() As Date
        Get
            Return created_at
        End Get
        Set(ByVal value As Date)
            created_at = value
        End Set
    End Property
    ''' atributos por updated_at
    Property pUpdated_at() As Date
        Get
            Return updated_at
        End Get
        Set(ByVal value As Date)
            updated_at = value
        End Set
    End Property

    Public Sub New(ByVal invoice_id As Integer, ByVal title As String, ByVal price As Decimal, ByVal created_at As Date, ByVal updated_at As Date)

        Me.invoice_id = invoice_id
        Me.title = title
        Me.price = price
        Me.created_at = created_at
        Me.updated_at = updated_at
    End Sub

    Public Sub New()

    End Sub

End Class
