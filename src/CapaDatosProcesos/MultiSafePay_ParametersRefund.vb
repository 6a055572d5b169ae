''' <summary>
''' The properties store values as given, so the caller must make the currency match the
''' original order and keep the amount within the limit described below.
''' </summary>
<Serializable()> Public Class MultiSafePay_ParametersRefund


    Private _currency As String
    ''' <summary>
    ''' Alfanumérico (3)
    '''  ISO 4217 currency code of the new order (Ex. EUR). 
    ''' Currency code must match the currency of the original order. 
    ''' (values: EUR, USD, GPB, etc ...)
    ''' </summary>
    Public Property currency() As String
        Get
            Return _currency
        End Get
        Set(ByVal value As String)
            _currency = value
        End Set
    End Property

    ''' <summary>
    ''' For example, 12.50 in the order currency becomes 1250. An Integer holds at most
    ''' 2,147,483,647 cents, about 21.4 million units, and an unset amount is 0.
    ''' </summary>
    Private _amount As Integer
    ''' <summary>
    ''' Numérico
    ''' Amount in cents of the shopping cart. Enter the amount without any 
    ''' thousands or decimal separators. 
    ''' For example, one euro and 23 eurocents is entered as '123'. 
    ''' Amount must less/equal than original order amount.
    ''' </summary>
    Public Property amount() As Integer
        Get
            Return _amount
        End Get
        Set(ByVal value As Integer)
            _amount = value
        End Set
    End Property

    Private _description As String
    ''' <summary>
    ''' Alfanumérico
    ''' Description of the order
    ''' </summary>
    Public Property description() As String
        Get
            Return _description
        End Get
        Set(ByVal value As String)
            _description = value
        End Set
    End Property

    Private _refund_order_id As String
    ''' <summary>
    ''' Alfanumérico
    ''' Unique order-identifier for this new order (Ex. A45522)
    ''' </summary>
    Public Property refund_order_id() As String
        Get
            Return _refund_order_id
        End Get
        Set(ByVal value As String)
            _refund_order_id = value
        End Set
    End Property

    ''' <summary>
    ''' var1 to var3 are optional and stay Nothing when the merchant supplies no value.
    ''' </summary>
    Private _var1 As String
    ''' <summary>
    '''	Alfanumérico
    '''	Optional merchant defined field value
    ''' </summary>
    Public Property var1() As String
        Get
            Return _var1
        End Get
        Set(ByVal value As String)
            _var1 = value
        End Set
    End Property

    Private _var2 As String
    ''' <summary>
    '''	Alfanumérico
    '''	Optional merchant defined field value
    ''' </summary>
    Public Property var2() As String
        Get
            Return _var2
        End Get
        Set(ByVal value As String)
            _var2 = value
        End Set
    End Property

    Private _var3 As String
    ''' <summary>
    '''	Alfanumérico
    '''	Optional merchant defined field value
    ''' </summary>
    Public Property var3() As String
        Get
            Return _var3
        End Get
        Set(ByVal value As String)
            _var3 = value
        End Set
    End Property

End Class
