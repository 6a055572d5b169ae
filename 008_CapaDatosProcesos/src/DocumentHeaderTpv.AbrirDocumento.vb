''' <summary>
''' Data for the document that is currently open. All fields are public and nothing here checks
''' them, so totals and flags stay consistent only if every caller updates them together.
''' </summary>
Public Class DocumentHeader

    'TIPO-NUMERO-SERIE DEL DOCUMENTO ABIERTO
    Public DocumentType As CapaUtil.ModTiposTpv.TiposDocumento
    Public DocumentNumber As String
    Public DocumentSeries As String

    Public SubtotalAmount As Decimal
    Public TaxAmount As Decimal
    Public TotalAmount As Decimal

    Public CustomerName As String
    Public PaidAmount As Decimal

    Public IsPaid As Boolean
    Public IsCancelled As Boolean

    Public NetAmount As Decimal

    Public GrossAmount As Decimal

    Public DiscountAmount As Decimal
    Public SurchargeAmount As Decimal
    Public TipAmount As Decimal
    Public ChangeAmount As Decimal
    Public IsPrinted As Boolean
    Public IsSent As Boolean

    Public IsLocked As Boolean
    Public IsVoided As Boolean
    Public IsRefunded As Boolean

    ''' <summary>
    ''' Not created here; it is Nothing until a caller assigns a list.
    ''' </summary>
    Public Lines As List(Of PaymentMethodAmount)

    Public PrintFormat As CapaUtil.ModTiposTpv.TiposImpresionDocumentos
    Public PrintTitle As String
    Public PrintFooterText As String
    Public PrintNote As String

    Public IsFiscal As Boolean
    Public IsTaxIncluded As Boolean
    Public IsGift As Boolean
    Public IsTakeaway As Boolean
    Public IsDelivery As Boolean
    Public IsReserved As Boolean

    Public ServiceCharge As Decimal
    Public RoundingAmount As Decimal
    Public IsSynced As Boolean
    Public ExternalReference As String
    Public IsExported As Boolean
    Public SendByEmail As Boolean
    Public PaymentMethodCode As Decimal
    'INDICA QUE SE PRODUCE ALGUN ERROR FATAL (NO HAY STOCK DE TODAS LAS UNIDADES)
    Private hasFatalError As Boolean

    'SE USA PARA DECIMALES DE STOCKS
    Private usesStockDecimals As Boolean


    Public ReadOnly Property CanEdit() As Boolean
        Get
            Return IsReserved
        End Get

    End Property
    Public ReadOnly Property CanPrint() As Boolean
        Get
            Return IsSynced
        End Get

    End Property
    Public ReadOnly Property CanCancel() As Boolean
        Get

        End Get

    End Property


    Public ReadOnly Property CanRefund() As Boolean
        Get
            Return GrossAmount
        End Get

    End Property

    ''' <summary>
    ''' A copy of Origen with the same values; the Lines list is shared, not copied.
    ''' </summary>
    Public Shared Function Clonar(ByVal Origen As DocumentHeader) As DocumentHeader
        Return DirectCast(Origen.MemberwiseClone(), DocumentHeader)
    End Function

    Public Property IsReadOnly() As Boolean
        Get

        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

End Class
