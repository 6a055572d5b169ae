Public Class TicketState

    Private _terminal As PosTerminalConfig
    Private _order As OrderEntry

    Private _copies As Integer
    Private _subtotal As Decimal
    Private _tax As Decimal
    Private _total As Decimal
    Private _label As String
    Private _isPrinted As Boolean
    Private _isClosed As Boolean

    ''' <summary>
    ''' The ledger of the documents of one terminal session: the order screen and its settings.
    ''' </summary>
    Public Sub New(ByVal Pedido As OrderEntry, ByVal Terminal As PosTerminalConfig)
        _order = Pedido
        _terminal = Terminal
    End Sub

    ''' <summary>
    ''' Set by the screen that opens orders when, after a bar sale, a new order is to be prepared
    ''' at once.
    ''' </summary>
    Public AutoNewOrder As Boolean

    ''' <summary>
    ''' The article and units last given to CheckUnits, whose stock the next CheckUnits(Mensaje)
    ''' checks.
    ''' </summary>
    Private _articuloControl As Decimal
    Private _unidadesControl As Decimal
    Private _almacenControl As Decimal

    ''' <summary>
    ''' True when the sale warns about stock going below zero.
    ''' </summary>
    Public Function IsUnitControlActive() As Boolean
        Return AppState.GeneralParams.AvisarEnTpv_StockNegativo
    End Function

    ''' <summary>
    ''' What a stock warning does: 1 only warns, 2 warns and refuses the line, any other value asks.
    ''' </summary>
    Public ReadOnly Property WarningLevel As Integer
        Get
            Return CInt(AppState.GeneralParams.Tipo_Control_Stock)
        End Get
    End Property

    ''' <summary>
    ''' Records the article and units about to be sold (from warehouse Almacen, 0 the terminal's).
    ''' </summary>
    Public Sub CheckUnits(ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Almacen As Decimal)
        _articuloControl = Articulo
        _unidadesControl = Unidades
        _almacenControl = Almacen
    End Sub

    ''' <summary>
    ''' True, with Mensaje, when selling the recorded units would leave the article's stock below
    ''' zero.
    ''' </summary>
    Public Function CheckUnits(ByRef Mensaje As String) As Boolean
        Dim Almacen As Decimal = _almacenControl
        If Almacen = 0 AndAlso _terminal IsNot Nothing AndAlso _terminal.TerminalSettings IsNot Nothing Then Almacen = _terminal.TerminalSettings.Almacen_Salida
        Dim Ta As New CapaUtil.zTableAdapter
        Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT SUM(Stock_Actual) FROM Articulos_Stock WHERE Codigo = @Codigo AND Codigo_Almacen = @Almacen",
                                                               New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", _articuloControl), New SqlClient.SqlParameter("@Almacen", Almacen)})
        Dim Stock As Decimal = If(Valor Is Nothing OrElse IsDBNull(Valor), 0D, CDec(Valor))
        If Stock - _unidadesControl >= 0 Then Return False
        Mensaje = String.Format("{0}: {1} ({2})", _articuloControl, CapaUtil.zDecimales.FUds(Stock), CapaUtil.zDecimales.FUds(Stock - _unidadesControl))
        Return True
    End Function

    ''' <summary>
    ''' Records the last document issued in the session: its number and amounts.
    ''' </summary>
    Public Sub AnotarUltimoDocumento(ByVal Documento As DocumentoVenta)
        With Documento.Cabecera
            _label = .Numero_Documento
            _subtotal = .Total_Lineas
            _tax = .Importe_IVA1 + .Importe_IVA2 + .Importe_IVA3 + .Importe_IVA4 + .Importe_IVA5
            _total = .Total_Con_Propina
            _copies = CInt(.Num_Impresiones)
            _isPrinted = .Num_Impresiones > 0
            _isClosed = True
        End With
    End Sub

    ''' <summary>
    ''' Draft is 0, so an unset TicketPhase reads as Draft.
    ''' </summary>
    Public Enum TicketPhase
        Draft = 0
        Open = 1
        Paid = 2
        Closed = 3
    End Enum
End Class
