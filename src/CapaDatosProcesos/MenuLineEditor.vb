''' <summary>
''' Holds the state and raises the events for editing the menu lines of an order.
''' </summary>
Public Class MenuLineEditor

#Region " Creaciones "

    ''' <summary>
    ''' CountChanged and ItemPriceChanged both identify the line by number and pass the order status
    ''' code.
    ''' </summary>
    Public Delegate Sub CountChangedHandler(ByVal nLinea As Integer, ByVal CodigoEstadoComanda As Integer)
    Public Delegate Sub ItemPriceChangedHandler(ByVal nLinea As Integer, ByVal CodigoEstadoComanda As Integer)
    Public Delegate Sub LineAddedHandler(ByVal cantidad As Decimal, ByVal CodigoEstadoComanda As Integer, ByVal CodigoEstadoLinea As Integer)
    Public Delegate Sub MenuChangedHandler(ByVal Ingredientes As CapaDatos.DsComandas.Comandas_ComentariosDataTable, ByVal Menu As CapaDatos.DsComandas.Comandas_MenusRow, ByVal NCombo As Decimal)
    Public Delegate Sub CompletedHandler()
    ''' <summary>
    ''' pSuplementos and pEsperar are ByRef, so handlers can write back values the raiser reads
    ''' after the event. With several handlers, the last one to write wins.
    ''' </summary>
    Public Delegate Sub CommentChangedHandler(ByVal pPadre As String, ByRef pSuplementos As String, ByRef pEsperar As Boolean)
    ''' <summary>
    ''' The last argument links a supplement to the order of its parent line.
    ''' </summary>
    Public Delegate Sub SupplementChangedHandler(ByVal CodigoComanda As Integer, ByVal CodigoLinea As Integer, ByVal CodigoComandaPadre As Integer)

    Public Event CountChanged As CountChangedHandler
    Public Event ItemPriceChanged As ItemPriceChangedHandler
    Public Event LineAdded As LineAddedHandler
    Public Event MenuChanged As MenuChangedHandler
    Public Event Completed As CompletedHandler

    Public Event CommentChanged As CommentChangedHandler
    Public Event SupplementChanged As SupplementChangedHandler

#End Region

    ''' <summary>
    ''' This is a public field rather than a property, so any caller can change it without
    ''' notification.
    ''' </summary>
    Public _requiresKitchen As Boolean
#Region " Privados "

    Private _linea As CapaDatos.DsComandas.Comandas_LineasRow                      'Referencia a la línea sobre la que trabaja
    Private _config As PosTerminalConfig
    Private _codigoComanda As Decimal                                              'Codigo de la comanda, son combos de la misma comanda
    Private _menus As CapaDatos.DsComandas.Comandas_MenusDataTable
    Private _comentariosMenu As CapaDatos.DsComandas.Comandas_ComentariosDataTable 'Comentarios directamente al menú, informados desde el flex
    Private _comentariosPlatos As CapaDatos.DsComandas.Comandas_ComentariosDataTable 'Comentarios de los platos, informados desde el flex
    Private _suplementos As CapaDatos.DsComandas.Comandas_SuplementosDataTable
    Private _menu As CapaDatos.DsComandas.Comandas_MenusRow
    Private _numeroComanda As Integer        'Número de comanda de la línea
    Private _numeroLinea As Integer        'Número de línea
    Private _terminal As Integer        'Número de terminal
    Private _usuario As Integer        'Número de usuario que realizó la inserción de la comanda
    Private _lineasComanda As ComandaLines
    Private _soloUltimaLinea As Boolean          'Sólo se trabaja con la última línea de menú, a la que se le da la oportunidad de ir cambiando
    Private _codigosComentarios As String       'Código de comentarios a añadir
    Private _emisor As CapaUtil.IEmisorMensajes
    Private _mesas As WaiterTableMap
    Private _desdeFlex As Boolean              'Indica si el menú lo creamos desde el flex o desde el TPV
    Private _preguntarSiguiente As Boolean         'Indica si preguntar si se desea trabajar con la siguiente línea
    Private _indice As Integer

#End Region

    ''' <summary>
    ''' Its fields are private and no accessors are shown, so only code inside this class can read
    ''' them.
    ''' </summary>
    Public Class MenuSlot
        Private _numero As Integer
        Private _nombre As String
    End Class

    ''' <summary>
    ''' A menu line repriced at another tariff: the shares its dishes take of the menu's price
    ''' (Precio_Para_Desglose) are scaled so that they add up to the line's new price.
    ''' </summary>
    Public Shared Sub ReescalarDesgloseMenu(ByVal Pedido As Order2, ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow, ByVal Tarifa As Integer)
        If Pedido Is Nothing OrElse Linea Is Nothing Then Return
        Dim Platos() As CapaDatos.DsComandas.Comandas_MenusRow = Pedido.MenusLinea(Linea)
        Dim Suma As Decimal = 0
        For Each Plato As CapaDatos.DsComandas.Comandas_MenusRow In Platos
            Suma += Plato.Precio_Para_Desglose
        Next
        If Suma = 0 OrElse Suma = Linea.Precio Then Return
        Dim Factor As Decimal = Linea.Precio / Suma
        For Each Plato As CapaDatos.DsComandas.Comandas_MenusRow In Platos
            Plato.Precio_Para_Desglose = CapaUtil.zDecimales.FPrecio(Plato.Precio_Para_Desglose * Factor)
        Next
    End Sub

End Class
