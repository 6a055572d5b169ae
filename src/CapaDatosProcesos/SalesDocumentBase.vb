''' <summary>
''' The customer side of a sale: whose data a document copies into its header, and the account
''' the sale is charged, credited or given points on. The base holds the data; the kinds of
''' customer (database customer, passer-by, home delivery, external account, none) fill it and
''' override the account operations they support.
''' </summary>
Public MustInherit Class SalesDocumentBase
    ''' <summary>
    ''' Private, so derived documents cannot see these fields.
    ''' </summary>
    Private _adjustedAmount As Decimal
    Private _roundingAmount As Decimal
    Private _taxDescription As String
    Private _notes As String
    Private _creditLimit As Decimal

#Region "Datos del cliente"
    ''' <summary>
    ''' The customer fields as documents copy them into their headers: BaseAmount is the customer
    ''' code, CustomerCode the name, CustomerName the long fiscal name, CustomerCity the postal
    ''' code, CustomerTaxId the town, PaymentMethod the tax id, DiscountRate the tax id type,
    ''' PaymentTermDays the country of residence, SeriesCode and DocumentNumber the phones,
    ''' OperatorCode the e-mail, CustomerPhone the province, CustomerEmail the country,
    ''' TaxAmount the zone, ChangeAmount the street code, CustomerPostalCode the door number,
    ''' ManualTaxAmount the paying customer, AdjustedAmount and AdjustmentReason the sub-customer.
    ''' </summary>
    Public Property BaseAmount As Decimal
    Public Property CustomerCode As String = ""
    Public Property CustomerName As String = ""
    Public Property CustomerAddress As String = ""
    Public Property CustomerCity As String = ""
    Public Property CustomerTaxId As String = ""
    Public Property PaymentMethod As String = ""
    Public Property DiscountRate As Decimal
    Public Property PaymentTermDays As Integer
    Public Property SeriesCode As String = ""
    Public Property DocumentNumber As String = ""
    Public Property OperatorCode As String = ""
    Public Property CustomerPhone As String = ""
    Public Property CustomerEmail As String = ""
    Public Property TaxAmount As Decimal
    Public Property ChangeAmount As Decimal
    Public Property CustomerPostalCode As String = ""
    Public Property ManualTaxAmount As Decimal
    Public Property AdjustmentReason As String = ""

    Public Property AdjustedAmount As Decimal
        Get
            Return _adjustedAmount
        End Get
        Set(value As Decimal)
            _adjustedAmount = value
        End Set
    End Property

    Public Property RoundingAmount As Decimal
        Get
            Return _roundingAmount
        End Get
        Set(value As Decimal)
            _roundingAmount = value
        End Set
    End Property

    ''' <summary>
    ''' The customer's own article profile (Perfil_Plus), whose prices the sale takes; 0 when the
    ''' customer uses the terminal's.
    ''' </summary>
    Public Property BalanceAmount As Decimal

    Public Property CreditLimit As Decimal
        Get
            Return _creditLimit
        End Get
        Set(value As Decimal)
            _creditLimit = value
        End Set
    End Property

    ''' <summary>
    ''' True when the sale has a customer. The sale with no customer is the only kind that says
    ''' False.
    ''' </summary>
    Public Overridable ReadOnly Property IsEnabled As Boolean
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' True when the sale brings customer data to copy into the document.
    ''' </summary>
    Public Overridable ReadOnly Property HasCustomer As Boolean
        Get
            Return IsEnabled
        End Get
    End Property

    Public Property FlowKind As CustomerMaintenance.OrderFlowKind
    Public Property PendingAmount As Decimal
    Public Property PaidAmount As Decimal
    Public Property ManualAmount As Decimal
    Public Property ManualReason As String = ""
    Public Property ReturnCount As Decimal
    Public Property ExportCode As String = ""
    Public Property TerminalId As String = ""
    Public Property DueDate As Date = CapaUtil.zSQL.FechaMinima
    Public Property DocumentType As CapaUtil.ModTiposTpv.TiposDocumento
    Public Property OriginalDocumentType As CapaUtil.ModTiposTpv.TiposDocumento
    Public Property LinesTable As DataTable
    Public Property TaxLinesTable As DataTable

    Public Property IsExempt As Boolean
    Public Property IsFullyPaid As Boolean
    Public Property IsGift As Boolean
    Public Property IsInvoiced As Boolean
    Public Property IsPending As Boolean
    Public Property IsPrinted As Boolean
    Public Property IsRectified As Boolean
    Public Property IsRefund As Boolean
    Public Property IsReturn As Boolean
    Public Property IsSettled As Boolean
    Public Property IsTransfer As Boolean

    Public ReadOnly Property HasLines As Boolean
        Get
            Return LinesTable IsNot Nothing AndAlso LinesTable.Rows.Count > 0
        End Get
    End Property

    Public ReadOnly Property HasTaxLines As Boolean
        Get
            Return TaxLinesTable IsNot Nothing AndAlso TaxLinesTable.Rows.Count > 0
        End Get
    End Property
#End Region

#Region "Lectura de filas"
    ''' <summary>
    ''' A column of a read row, or the default when the row holds no value for it.
    ''' </summary>
    Protected Shared Function Valor(Of T)(ByVal Fila As DataRow, ByVal Columna As String, ByVal PorDefecto As T) As T
        If Fila.Table.Columns.Contains(Columna) AndAlso Not Fila.IsNull(Columna) Then
            Return CType(Fila(Columna), T)
        End If
        Return PorDefecto
    End Function
#End Region

#Region "Cuenta del cliente"
    ''' <summary>
    ''' A special price is accepted up to the customer's credit limit; with no limit any price is.
    ''' </summary>
    Public Overridable Function IsValidAdjustment(ByVal Importe As Decimal) As Boolean
        Return _creditLimit <= 0 OrElse Importe <= _creditLimit
    End Function

    Public Overridable Function GetNombreDelegacion(ByVal ConCodigo As Boolean) As String
        Return ""
    End Function

    ''' <summary>
    ''' The agreed price of an article for the customer on a date, Nothing when there is none.
    ''' </summary>
    Public Overridable Function __ne29486ee54f2209a0bab6d82(ByVal Articulo As Decimal, ByVal Fecha As Date) As CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosRow
        Return Nothing
    End Function

    ''' <summary>
    ''' The points the customer holds. Kinds with no points account hold none.
    ''' </summary>
    Public Overridable Function ObtenerPuntos(ByVal Tarjeta As String) As Decimal
        Return 0
    End Function

    ''' <summary>
    ''' Adds Puntos (negative to take them) to the customer's account. Kinds with no points account
    ''' have nothing to add to.
    ''' </summary>
    Public Overridable Function AcumularPuntos(ByVal Puntos As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByRef Mensaje As String) As Boolean
        Return True
    End Function

    Public Overridable Sub AsociarDocumento(ByVal Documento As DocumentoVenta)
    End Sub

    Public Overridable Sub RegistrarAlbaran(ByVal Total As Decimal, ByVal Fecha As Date, ByVal Cobrado As Decimal)
    End Sub

    Public Overridable Sub RegistrarCargo(ByVal Importe As Decimal, ByVal Fecha As Date)
    End Sub

    Public Overridable Function TieneDocumentoPendiente(ByVal Fecha As Date) As Boolean
        Return False
    End Function
#End Region
End Class
