''' <summary>
''' Holds one payment gateway's settings as a serializable plain object: two decimal commission
''' values and two identifier strings, each stored in a private backing field behind a read/write
''' property.
''' </summary>
<Serializable()>
Public Class ClsConfigPasarelaPago_VivawalletPOCOconfig


    ''' <summary>
    ''' Any decimal is stored as given, with no range or sign check, and starts at zero.
    ''' </summary>
    Private _ComisionPorcen As Decimal
    Public Property ComisionPorcen() As Decimal
        Get
            Return _ComisionPorcen
        End Get
        Set(ByVal value As Decimal)
            _ComisionPorcen = value
        End Set
    End Property

    Private _ComisionMinima As Decimal
    Public Property ComisionMinima() As Decimal
        Get
            Return _ComisionMinima
        End Get
        Set(ByVal value As Decimal)
            _ComisionMinima = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing is accepted and returned unchanged.
    ''' </summary>
    Private _SourceId As String
    Public Property SourceId() As String
        Get
            Return _SourceId
        End Get
        Set(ByVal value As String)
            _SourceId = value
        End Set
    End Property

    Private _MerchantId As String
    Public Property MerchantId() As String
        Get
            Return _MerchantId
        End Get
        Set(ByVal value As String)
            _MerchantId = value
        End Set
    End Property


End Class
