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
            Return GrossAmount <> 0D AndAlso IsPaid AndAlso Not IsRefunded AndAlso Not IsVoided
        End Get

    End Property

    ''' <summary>
    ''' A copy of Origen with the same values; the Lines list is shared, not copied.
    ''' </summary>
    Public Shared Function Clonar(ByVal Origen As DocumentHeader) As DocumentHeader
        Return DirectCast(Origen.MemberwiseClone(), DocumentHeader)
    End Function

    ''' <summary>
    ''' The header of a saved sale: its type, series and number, amounts, amount handed over and
    ''' change, and its made payments as lines in the terminal's payment methods.
    ''' </summary>
    Public Shared Function DesdeDocumento(ByVal Documento As DocumentoVenta, ByVal Terminal As PosTerminalConfig) As DocumentHeader
        Dim Cabecera As New DocumentHeader
        With Documento.Cabecera
            Cabecera.DocumentType = CType(CInt(.Tipo), CapaUtil.ModTiposTpv.TiposDocumento)
            Cabecera.DocumentSeries = .Serie
            Cabecera.DocumentNumber = .Numero_Documento
            Cabecera.CustomerName = .Nombre_Cliente
            Cabecera.SubtotalAmount = .Total_Con_Propina
            Cabecera.TotalAmount = .Total_Con_Propina
            Cabecera.TaxAmount = .Importe_IVA1 + .Importe_IVA2 + .Importe_IVA3 + .Importe_IVA4 + .Importe_IVA5
            Cabecera.TipAmount = .Importe_Entregado
            Cabecera.ChangeAmount = .Cambio
            Cabecera.ServiceCharge = .Total_Entregado_Divisas_Gibraltar
            Cabecera.RoundingAmount = .Cambio_Divisas_Gibraltar
            Cabecera.SurchargeAmount = .Importe_Pago_Puntos
            Cabecera.IsTaxIncluded = .IVA_Incluido
            Cabecera.IsGift = .Regalo
            Cabecera.IsDelivery = .Servicio_Domicilio
            Cabecera.PrintTitle = .Num_Habitacion_Hotel
        End With
        Cabecera.Lines = New List(Of PaymentMethodAmount)
        If Documento.Lin(8) IsNot Nothing Then
            For Each Pago As CapaDatos.DsDocumentos.Documentos_PagosRow In Documento.Lin(8).Select(String.Format("Estado = {0}", 0))
                Cabecera.PaidAmount += Pago.Importe_Pago
                Cabecera.Lines.Add(New PaymentMethodAmount With {._paymentMethod = Terminal.ObtenerFormaPago(Pago.Forma_Pago, True), ._amount = Pago.Importe_Pago})
            Next
        End If
        Cabecera.IsPaid = Cabecera.PaidAmount >= Cabecera.TotalAmount
        Return Cabecera
    End Function

    ''' <summary>
    ''' True when a payment line is in a method of the special type Tipo.
    ''' </summary>
    Public Function TienePagoEspecial(ByVal Tipo As CapaUtil.ModTiposTpv.TiposFPEspeciales) As Boolean
        If Lines Is Nothing Then Return False
        For Each Linea As PaymentMethodAmount In Lines
            If Linea._paymentMethod IsNot Nothing AndAlso Not Linea._paymentMethod.IsNull("Tipo_FP") AndAlso Linea._paymentMethod.Tipo_FP = Tipo Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' The payment lines in a method of the special type Tipo pass to the method FormaPago.
    ''' </summary>
    Public Sub TraspasarPagosEspeciales(ByVal Tipo As CapaUtil.ModTiposTpv.TiposFPEspeciales, ByVal FormaPago As CapaDatos.DsParametrosTpv.FormasDePagoRow)
        If Lines Is Nothing OrElse FormaPago Is Nothing Then Return
        For i As Integer = 0 To Lines.Count - 1
            Dim Linea As PaymentMethodAmount = Lines(i)
            If Linea._paymentMethod IsNot Nothing AndAlso Not Linea._paymentMethod.IsNull("Tipo_FP") AndAlso Linea._paymentMethod.Tipo_FP = Tipo Then
                Linea._paymentMethod = FormaPago
                Lines(i) = Linea
            End If
        Next
    End Sub

    ''' <summary>
    ''' Set when the sale was paid in foreign currency.
    ''' </summary>
    Public Property IsReadOnly() As Boolean
        Get
            Return _isReadOnly
        End Get
        Set(ByVal value As Boolean)
            _isReadOnly = value
        End Set
    End Property
    Private _isReadOnly As Boolean

End Class
