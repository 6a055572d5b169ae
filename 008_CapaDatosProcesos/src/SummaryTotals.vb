Public Class SummaryTotals


    ''' <summary>
    ''' Has the same fields as the line entry in SalesTotals, but the two are separate types. A
    ''' change to one is not carried over to the other.
    ''' </summary>
    Private Structure SummaryLine
        Public ProfileRow As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Public ArticleRow As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        Public LineAmount As Decimal
    End Structure

    ''' <summary>
    ''' This array stays Nothing until it is assigned, so any read must handle that case before
    ''' using Length or indexing.
    ''' </summary>
    Private summaryLines() As SummaryLine

    Private description As String

    Public ReadOnly Property SummaryNet() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryGross() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryCash() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryCard() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryVoucher() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryTax() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryDiscount() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryTip() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryChange() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryRefund() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryRounding() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryBalance() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryPaid() As Decimal
        Get

        End Get
    End Property
    Public ReadOnly Property SummaryDue() As Decimal
        Get

        End Get
    End Property

End Class
