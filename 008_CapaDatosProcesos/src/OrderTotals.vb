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

    ''' <summary>
    ''' _importesPorTipo keeps one amount per kind of line.
    ''' </summary>
    Public Enum LineKind
        Plain = 0
        Combo = 1
        Supplement = 2
    End Enum

End Class
