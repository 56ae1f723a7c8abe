''' <summary>
''' Holds the data of one invoice as plain fields behind p-prefixed properties: client id, series
''' and number, a hash, an approval flag, currency, seller and buyer details, and three dates. It
''' makes no data-layer calls of its own. Objects are filled either all at once by the full
''' constructor, or field by field through the properties after the parameterless one. ToString
''' joins series and number into one text.
''' </summary>
Public Class Factura


    ''' <summary>
    ''' Not set by the full constructor, so it stays 0 until pId is assigned.
    ''' </summary>
    Private id As Integer
    Private idCliente As Integer
    Private serie As String
    Private nr As String
    ''' <summary>
    ''' Text kept as given; nothing here computes or checks it.
    ''' </summary>
    Private hash As String
    ''' <summary>
    ''' Stored as a Boolean but exposed through pAproved as a String.
    ''' </summary>
    Private aproved As Boolean
    Private currency As String
    Private seller_company As String
    Private seller_email As String
    Private buyer_first_name As String
    Private buyer_last_name As String
    Private buyer_country As String
    Private buyer_email As String
    ''' <summary>
    ''' The three Date fields are kept exactly as supplied, and nothing in the class relates due_at
    ''' to created_at or updated_at.
    ''' </summary>
    Private due_at As Date
    Private created_at As Date
    Private updated_at As Date

    Public Property pId() As Integer
        Get
            Return Me.id
        End Get
        Set(ByVal value As Integer)
            Me.id = value
        End Set
    End Property

    Public Property pIdCliente() As Integer
        Get
            Return Me.idCliente
        End Get
        Set(ByVal value As Integer)
            Me.idCliente = value
        End Set
    End Property

    Public Property pSerie() As String
        Get
            Return serie
        End Get
        Set(ByVal value As String)
            serie = value
        End Set
    End Property

    Public Property pNr() As String
        Get
            Return nr
        End Get
        Set(ByVal value As String)
            nr = value
        End Set
    End Property

    Public Property phash() As String
        Get
            Return hash
        End Get
        Set(ByVal value As String)
            hash = value
        End Set
    End Property

    ''' <summary>
    ''' Converts between String and the Boolean field implicitly. The getter gives "True" or
    ''' "False", and the setter converts the text it receives; text that cannot become a Boolean
    ''' throws InvalidCastException.
    ''' </summary>
    Public Property pAproved() As String
        Get
            Return aproved
        End Get
        Set(ByVal value As String)
            aproved = value
        End Set
    End Property

    Public Property pCurrency() As String
        Get
            Return currency
        End Get
        Set(ByVal value As String)
            currency = value
        End Set
    End Property

    Public Property pSeller_company() As String
        Get
            Return seller_company
        End Get
        Set(ByVal value As String)
            seller_company = value
        End Set
    End Property

    Public Property pSeller_email() As String
        Get
            Return seller_email
        End Get
        Set(ByVal value As String)
            seller_email = value
        End Set
    End Property

    Public Property pBuyer_first_name() As String
        Get
            Return buyer_first_name
        End Get
        Set(ByVal value As String)
            buyer_first_name = value
        End Set
    End Property

    Public Property pBuyer_last_name() As String
        Get
            Return buyer_last_name
        End Get
        Set(ByVal value As String)
            buyer_last_name = value
        End Set
    End Property

    Public Property pbuyer_country() As String
        Get
            Return buyer_country
        End Get
        Set(ByVal value As String)
            buyer_country = value
        End Set
    End Property

    Public Property pBuyer_email() As String
        Get
            Return buyer_email
        End Get
        Set(ByVal value As String)
            buyer_email = value
        End Set
    End Property

    Public Property PDue_at() As Date
        Get
            Return due_at
        End Get
        Set(ByVal value As Date)
            due_at = value
        End Set
    End Property

    Public Property pCreated_at() As Date
        Get
            Return created_at
        End Get
        Set(ByVal value As Date)
            created_at = value
        End Set
    End Property

    Public Property pUpdated_at() As Date
        Get
            Return updated_at
        End Get
        Set(ByVal value As Date)
            updated_at = value
        End Set
    End Property

    ''' <summary>
    ''' Copies every argument except an id, in the order idCliente, serie, nr, hash, aproved,
    ''' currency, seller fields, buyer fields, then the due, created and updated dates.
    ''' </summary>
    Public Sub New(ByVal idCliente As Integer, ByVal serie As String, ByVal nr As String, ByVal hash As String, ByVal aproved As Boolean, ByVal currency As String, ByVal seller_company As String, ByVal seller_email As String, ByVal buyer_first_name As String, ByVal buyer_last_name As String, ByVal buyer_country As String, ByVal buyer_email As String, ByVal due_at As Date, ByVal created_at As Date, ByVal updated_at As Date)
        Me.idCliente = idCliente
        Me.serie = serie
        Me.nr = nr
        Me.hash = hash
        Me.aproved = aproved
        Me.currency = currency
        Me.seller_company = seller_company
        Me.seller_email = seller_email
        Me.buyer_first_name = buyer_first_name
        Me.buyer_last_name = buyer_last_name
        Me.buyer_country = buyer_country
        Me.buyer_email = buyer_email
        Me.due_at = due_at
        Me.created_at = created_at
        Me.updated_at = updated_at
    End Sub

    ''' <summary>
    ''' Leaves the strings at Nothing, aproved False and the three dates at the Date default value.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Concatenates series and number with no separator, e.g. serie "A" and nr "0012" give "A0012".
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.serie + Me.nr
    End Function

End Class
