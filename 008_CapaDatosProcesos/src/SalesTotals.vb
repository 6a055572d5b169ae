Public Class SalesTotals


    ''' <summary>
    ''' One entry per article on the sale: its profile row, its article row and the amount for that
    ''' line.
    ''' </summary>
    Private Structure ArticleLine
        Public ProfileRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Public ArticleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        Public LineAmount As Decimal
    End Structure

    ''' <summary>
    ''' This array stays Nothing until it is assigned, so any read must handle that case before
    ''' using Length.
    ''' </summary>
    Private articleLines() As ArticleLine
    Private description As String
    Private accumulatedTotal As Decimal

    Public ReadOnly Property NetTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property GrossTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property CashTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property CardTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property VoucherTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property TaxTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property DiscountTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property TipTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property ChangeTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property RefundTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property RoundingTotal() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property BalanceDue() As Decimal
        Get

        End Get
    End Property

End Class
