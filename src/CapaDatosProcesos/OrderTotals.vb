''' <summary>
''' Holds the amounts, source rows and events used while an order is being paid at a till terminal.
''' </summary>
Public Class OrderTotals

#Region " Creaciones "

    ''' <summary>
    ''' Both payment events pass the same three values: the amount, the amount handed over and the
    ''' change.
    ''' </summary>
    Public Delegate Sub PriceChangedHandler(ByVal pCantidad As Decimal, ByVal pEntregado As Decimal, ByVal pCambio As Decimal)
    Public Delegate Sub TotalChangedHandler(ByVal pCantidad As Decimal, ByVal pEntregado As Decimal, ByVal pCambio As Decimal)

    Public Event PriceChanged As PriceChangedHandler
    Public Event TotalChanged As TotalChangedHandler
    ''' <summary>
    ''' Subtotal and Total read the same field, so they always return the same value.
    ''' </summary>
    Public ReadOnly Property Subtotal() As Decimal
        Get
            Return _cantidadPagar
        End Get
    End Property
    Public ReadOnly Property Discount() As Decimal
        Get
            Return _cantidadRestante
        End Get
    End Property
    Public ReadOnly Property Total() As Decimal
        Get
            Return _cantidadPagar
        End Get
    End Property

    Private _cantidadPagar As Decimal
    Private _cantidadRestante As Decimal
    Private _linea As CapaDatos.DsComandas.Comandas_LineasRow     'Nos proporcionan la clase y la línea de comanda
    Private _fastfood As CapaDatos.DsComandas.Comandas_FastfoodDataTable
    Private _fastfoodPendiente As CapaDatos.DsComandas.Comandas_FastfoodDataTable
    Private _codigoComanda As Integer  'código de la comanda
    Private _lineaComanda As Integer  'línea de la comanda
    Private _terminal As Integer  'terminal de caja que estan pagando
    Private _cajero As Integer  'Código del cajero que está pagando
    Private _cliente As Decimal  'código del cliente
    Private _config As PosTerminalConfig
    Private _pagoParcial As Decimal  'Número de pago parcial
    Private _mesas As WaiterTableMap
    Private _tabla As System.Data.DataTable
    Private _fila As System.Data.DataRow
    Private _importesPorTipo As Dictionary(Of LineKind, Decimal)
    Private _cobradoDesdeComanda As Boolean  'Si ha cobrado desde la comanda
    Private _cantidadReixverenr As Decimal 'Cantidad que se pretende reixverenr, utilizado al borrar cantidades
    Private _tipoLinea As LineKind
    Private _habilitarPriceChanged As Boolean 'Habilita el evento PriceChanged


#End Region

    Private _pedido As Order2
    Private _perfil As Decimal
    Private _tipoPrecioDesglose As Integer
    Private _precio1 As Decimal

    ''' <summary>
    ''' The totals of a fast-food line of an order: its menu is priced at Precio1 (the tariff 1
    ''' price the calculator gave it, in profile Perfil), and its items share it out by their
    ''' breakdown prices (price type TipoPrecioDesglose).
    ''' </summary>
    Public Sub New(ByVal Mesas As WaiterTableMap, ByVal Pedido As Order2, ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow, ByVal Config As PosTerminalConfig,
                   ByVal Perfil As Decimal, ByVal Tarifa1 As Integer, ByVal TipoPrecioDesglose As Integer, ByVal Tarifa2 As Integer, ByVal Tarifa4 As Integer,
                   ByVal Bloqueado As Boolean, ByVal Precio1 As Decimal)
        _mesas = Mesas
        _pedido = Pedido
        _linea = Linea
        _config = Config
        _perfil = Perfil
        _tipoPrecioDesglose = TipoPrecioDesglose
        _precio1 = Precio1
        _cantidadPagar = Precio1
        If Linea IsNot Nothing Then
            _lineaComanda = CInt(Linea.Linea)
            _terminal = CInt(Linea.Terminal)
        End If
    End Sub

    ''' <summary>
    ''' The prices of the fast-food line: the menu's price, its theoretical price (the breakdown
    ''' prices of its items, units included; the menu's price when it has no items), and the price
    ''' without invitation.
    ''' </summary>
    Public Sub PreciosFastfood(ByVal Tarifa1 As Integer, ByVal Tarifa2 As Integer, ByVal Tarifa4 As Integer, ByRef Precio As Decimal, ByRef PrecioTeorico As Decimal,
                   ByRef PrecioTeorBase As Decimal, ByRef PrecioTeorAux As Decimal, ByRef PrecioSinInvita As Decimal)
        Precio = _precio1
        PrecioSinInvita = _precio1
        Dim Teorico As Decimal = 0
        Dim HayItems As Boolean = False
        If _pedido IsNot Nothing AndAlso _linea IsNot Nothing AndAlso _pedido.Lin(5) IsNot Nothing Then
            For Each Item As CapaDatos.DsComandas.Comandas_FastfoodRow In _pedido.Lin(5).Select("Linea_Comanda = " & CapaUtil.zSQL.Numero(_linea.Linea))
                Teorico += Item.Precio_Para_Desglose * Item.Unidades
                HayItems = True
            Next
        End If
        PrecioTeorico = If(HayItems, Teorico, _precio1)
        PrecioTeorBase = PrecioTeorico
        PrecioTeorAux = 0
        _cantidadPagar = Precio
    End Sub

    ''' <summary>
    ''' Prices the fast-food line from its menu (the price typed by hand stays) and works out its
    ''' totals.
    ''' </summary>
    Public Sub ValorarFastfood()
        If _linea Is Nothing Then Return
        Dim Precio, Teorico, TeorBase, TeorAux, SinInvita As Decimal
        PreciosFastfood(0, 0, 0, Precio, Teorico, TeorBase, TeorAux, SinInvita)
        If Not _linea.Precio_Manual Then _linea.Precio = If(_linea.Invitacion, 0D, CapaUtil.zDecimales.FPrecio(Precio))
        _linea.Precio_Teorico_Venta = CapaUtil.zDecimales.FPrecio(Teorico)
        _linea.Precio_Sin_Invita = CapaUtil.zDecimales.FPrecio(SinInvita)
        If _pedido IsNot Nothing Then _pedido.UpdateLineTotals(_linea)
    End Sub

    ''' <summary>
    ''' _importesPorTipo keeps one amount per kind of line.
    ''' </summary>
    Public Enum LineKind
        Plain = 0
        Combo = 1
        Supplement = 2
    End Enum

End Class
