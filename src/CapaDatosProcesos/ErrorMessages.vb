''' <summary>
''' Numeric error codes and the helper that turns them into message text. ErrorCode groups its
''' values into blocks, each named by a feature prefix and usually starting at a round hundred; for
''' example, PdaSync starts at 100000 and ImpresorasVirtuales at 300000. AddError writes only the
''' number of a code, never its name, so the number is what reaches the caller's text. Calls to
''' AddError build up one ByRef string, one line per call, in call order. LabelProviderBase is a
''' separate interface for label providers keyed by Decimal codes; it shares the file but does not
''' use the enum.
''' </summary>
Public Module ErrorMessages
  ''' <summary>
  ''' The underlying type is Integer, and every value here, up to 999999909, fits under
  ''' Integer.MaxValue (2147483647). A member with an explicit value keeps it; a member without one
  ''' takes the previous value plus one, which only the PasarelaVirtual block relies on. Equal
  ''' values are allowed and make those members equal.
  ''' </summary>
  Public Enum ErrorCode As Integer
    ' Comprobacion servidor
    ComprobacionServidor_M2 = -2
    ''' <summary>
    ''' ComprobacionServidor spans -2 (the member above) to 5 with no gaps. These are the enum's
    ''' only negative values, and AddError prints them with their sign: ComprobacionServidor_M2
    ''' gives "-2: text".
    ''' </summary>
    ComprobacionServidor_M1 = -1
    ''' <summary>
    ''' 0 is the default of any ErrorCode field or variable that was never assigned. An unset code
    ''' therefore reads as ComprobacionServidor_0, and AddError writes "0: text" for it.
    ''' </summary>
    ComprobacionServidor_0 = 0
    ComprobacionServidor_1 = 1
    ComprobacionServidor_2 = 2
    ComprobacionServidor_3 = 3
    ComprobacionServidor_4 = 4
    ComprobacionServidor_5 = 5
    ' PDA Sync
    PdaSync_100000 = 100000
    ''' <summary>
    ''' PdaSync fills 100000 (above) to 100028 without a gap, 29 codes. The next block starts at
    ''' 200000.
    ''' </summary>
    PdaSync_100001 = 100001
    PdaSync_100002 = 100002
    PdaSync_100003 = 100003
    PdaSync_100004 = 100004
    PdaSync_100005 = 100005
    PdaSync_100006 = 100006
    PdaSync_100007 = 100007
    PdaSync_100008 = 100008
    PdaSync_100009 = 100009
    PdaSync_100010 = 100010
    PdaSync_100011 = 100011
    PdaSync_100012 = 100012
    PdaSync_100013 = 100013
    PdaSync_100014 = 100014
    PdaSync_100015 = 100015
    PdaSync_100016 = 100016
    PdaSync_100017 = 100017
    PdaSync_100018 = 100018
    PdaSync_100019 = 100019
    PdaSync_100020 = 100020
    PdaSync_100021 = 100021
    PdaSync_100022 = 100022
    PdaSync_100023 = 100023
    PdaSync_100024 = 100024
    PdaSync_100025 = 100025
    PdaSync_100026 = 100026
    PdaSync_100027 = 100027
    PdaSync_100028 = 100028
    ' Registro Usos
    RegistroUsos_200000 = 200000
    ''' <summary>
    ''' RegistroUsos holds 200000 and 200002 to 200007. 200001 has no name: CType(200001, ErrorCode)
    ''' still converts, but ToString gives "200001". This block is separate from
    ''' RegistroUsosTerminal at 201700.
    ''' </summary>
    RegistroUsos_200002 = 200002
    RegistroUsos_200003 = 200003
    RegistroUsos_200004 = 200004
    RegistroUsos_200005 = 200005
    RegistroUsos_200006 = 200006
    RegistroUsos_200007 = 200007
    ' Repertorio Clientes
    RepertorioClientes_200100 = 200100
    ''' <summary>
    ''' RepertorioClientes runs from 200100 to 200110, eleven codes. The same prefix returns much
    ''' later as RepertorioClientes_404100, a different value.
    ''' </summary>
    RepertorioClientes_200101 = 200101
    RepertorioClientes_200102 = 200102 ' No se utiliza
    RepertorioClientes_200103 = 200103
    RepertorioClientes_200104 = 200104
    RepertorioClientes_200105 = 200105
    RepertorioClientes_200106 = 200106
    RepertorioClientes_200107 = 200107 ' No se utiliza
    RepertorioClientes_200108 = 200108 ' No se utiliza
    RepertorioClientes_200109 = 200109 ' No se utiliza
    RepertorioClientes_200110 = 200110
    ' Replicación Repertorio Clientes
    ReplicacionClientes_200200 = 200200
    ''' <summary>
    ''' From here to Facturacion, each block starts at a round hundred and steps by one per member.
    ''' A block's size is its last suffix minus its first, plus one: ReplicacionClientes, 200200 to
    ''' 200204, holds five.
    ''' </summary>
    ReplicacionClientes_200201 = 200201
    ReplicacionClientes_200202 = 200202
    ReplicacionClientes_200203 = 200203
    ReplicacionClientes_200204 = 200204 ' DownloadClienteCRM
    ' Replicación Documentos Venta
    ReplicacionDocumentosVenta_200300 = 200300
    ''' <summary>
    ''' ReplicacionDocumentosVenta: 200300 to 200306, seven codes.
    ''' </summary>
    ReplicacionDocumentosVenta_200301 = 200301
    ReplicacionDocumentosVenta_200302 = 200302
    ReplicacionDocumentosVenta_200303 = 200303
    ReplicacionDocumentosVenta_200304 = 200304
    ReplicacionDocumentosVenta_200305 = 200305
    ReplicacionDocumentosVenta_200306 = 200306
    ' Replicación Medidas
    ReplicacionMedidas_200400 = 200400
    ReplicacionMedidas_200401 = 200401
    ReplicacionMedidas_200402 = 200402
    ReplicacionMedidas_200403 = 200403
    ReplicacionMedidas_200404 = 200404
    ' Tarifas
    Tarifas_200500 = 200500
    ''' <summary>
    ''' Tarifas uses only 200500 and 200501.
    ''' </summary>
    Tarifas_200501 = 200501
    ' Vendedores
    Vendedores_200600 = 200600   ' No se utiliza
    ''' <summary>
    ''' Vendedores: 200600 to 200602.
    ''' </summary>
    Vendedores_200601 = 200601
    Vendedores_200602 = 200602
    ' Facturar Replicacion
    FacturarReplicacion_200700 = 200700
    FacturarReplicacion_200701 = 200701
    ' Cambios Envases
    CambiosEnvases_200800 = 200800
    ''' <summary>
    ''' CambiosEnvases: 200800 to 200807, eight codes, including the ones its trailing notes mark.
    ''' </summary>
    CambiosEnvases_200801 = 200801
    CambiosEnvases_200802 = 200802
    CambiosEnvases_200803 = 200803
    CambiosEnvases_200804 = 200804
    CambiosEnvases_200805 = 200805 ' Versión 1  . No Usado
    CambiosEnvases_200806 = 200806 ' Versión 1.2
    CambiosEnvases_200807 = 200807 ' No usado -> Régimen alquiler
    ' Stock Virtual en NS4
    StockVirtual_200900 = 200900
    ''' <summary>
    ''' StockVirtual: 200900 to 200907.
    ''' </summary>
    StockVirtual_200901 = 200901
    StockVirtual_200902 = 200902
    StockVirtual_200903 = 200903
    StockVirtual_200904 = 200904 ' No se USA
    StockVirtual_200905 = 200905
    StockVirtual_200906 = 200906   ' Usado en Pruebas ServidorSaaS
    StockVirtual_200907 = 200907 ' No se usa
    ' Facturación
    Facturacion_201000 = 201000
    ''' <summary>
    ''' Facturacion moves into the 201000s: 201000 to 201007.
    ''' </summary>
    Facturacion_201001 = 201001
    Facturacion_201002 = 201002
    Facturacion_201003 = 201003
    Facturacion_201004 = 201004 ' Factura Via Platos Virtuales
    Facturacion_201005 = 201005
    Facturacion_201006 = 201006 ' Repartidores
    Facturacion_201007 = 201007 ' AsignarTarjetaMonedero
    ' Tpv 4.0 - Control Azotea
    ControlAzotea_201101 = 201101
    ControlAzotea_201102 = 201102
    ControlAzotea_201103 = 201103
    ControlAzotea_201104 = 201104
    ControlAzotea_201105 = 201105
    ControlAzotea_201106 = 201106
    ControlAzotea_201107 = 201107
    ControlAzotea_201108 = 201108
    ControlAzotea_201109 = 201109
    ControlAzotea_201110 = 201110
    ' Tpv 4.0 - Solicitar Carta
    SolicitarCarta_201200 = 201200
    ''' <summary>
    ''' SolicitarCarta: 201200 (above) to 201202.
    ''' </summary>
    SolicitarCarta_201201 = 201201
    SolicitarCarta_201202 = 201202   'facturar
    ' Tpv 4.0 - Terminal Cocina Distribuido
    TerminalCocina_201300 = 201300
    ''' <summary>
    ''' TerminalCocina runs from 201300 (above) to 201320, 21 codes.
    ''' </summary>
    TerminalCocina_201301 = 201301   'codigos
    TerminalCocina_201302 = 201302
    TerminalCocina_201303 = 201303
    TerminalCocina_201304 = 201304   'preparado
    TerminalCocina_201305 = 201305   'datos adicionales producto
    TerminalCocina_201306 = 201306
    TerminalCocina_201307 = 201307
    TerminalCocina_201308 = 201308
    TerminalCocina_201309 = 201309   'imprimir
    TerminalCocina_201310 = 201310
    TerminalCocina_201311 = 201311
    TerminalCocina_201312 = 201312
    TerminalCocina_201313 = 201313   'preparaciones
    TerminalCocina_201314 = 201314
    TerminalCocina_201315 = 201315
    TerminalCocina_201316 = 201316
    TerminalCocina_201317 = 201317
    TerminalCocina_201318 = 201318
    TerminalCocina_201319 = 201319
    TerminalCocina_201320 = 201320
    ''' <summary>
    ''' From Comunicaciones to RegistroUsosTerminal no heading comments separate the blocks. The
    ''' hundreds still do: 2014xx, 2015xx, 2016xx and 2017xx.
    ''' </summary>
    Comunicaciones_201400 = 201400
    Comunicaciones_201401 = 201401   'Estado Domicilio
    Comunicaciones_201402 = 201402   'Chat
    Comunicaciones_201403 = 201403   'Socket Control Replicacion
    PuntosVenta_201500 = 201500
    PuntosVenta_201501 = 201501
    PuntosVenta_201502 = 201502
    PuntosVenta_201503 = 201503   'Puntos de Venta
    ''' <summary>
    ''' Hosteleria: 201600 to 201612, thirteen codes.
    ''' </summary>
    Hosteleria_201600 = 201600
    Hosteleria_201601 = 201601
    Hosteleria_201602 = 201602   'Oculta Articulo
    Hosteleria_201603 = 201603
    Hosteleria_201604 = 201604   'Nodo Auxiliar -> no funciona
    Hosteleria_201605 = 201605   'limpiar pagos
    Hosteleria_201606 = 201606   'pago virtual
    Hosteleria_201607 = 201607   'cobros break pay
    Hosteleria_201608 = 201608   'obtener tablet cliente
    Hosteleria_201609 = 201609
    Hosteleria_201610 = 201610
    Hosteleria_201611 = 201611   'orden entrar manesa
    Hosteleria_201612 = 201612
    ''' <summary>
    ''' RegistroUsosTerminal: 201700 to 201713, fourteen codes.
    ''' </summary>
    RegistroUsosTerminal_201700 = 201700   'Registro Usos
    RegistroUsosTerminal_201701 = 201701
    RegistroUsosTerminal_201702 = 201702
    RegistroUsosTerminal_201703 = 201703
    RegistroUsosTerminal_201704 = 201704
    RegistroUsosTerminal_201705 = 201705
    RegistroUsosTerminal_201706 = 201706
    RegistroUsosTerminal_201707 = 201707
    RegistroUsosTerminal_201708 = 201708
    RegistroUsosTerminal_201709 = 201709
    RegistroUsosTerminal_201710 = 201710
    RegistroUsosTerminal_201711 = 201711
    RegistroUsosTerminal_201712 = 201712
    RegistroUsosTerminal_201713 = 201713
    ' Ruta Servidor Task-Service
    TaskService_201800 = 201800   'Mandar a multiples terminales
    ''' <summary>
    ''' TaskService runs from 201800 (above) to 201809, ten codes. ReplicacionPrecios then uses
    ''' 201900 alone.
    ''' </summary>
    TaskService_201801 = 201801
    TaskService_201802 = 201802
    TaskService_201803 = 201803
    TaskService_201804 = 201804
    TaskService_201805 = 201805
    TaskService_201806 = 201806
    TaskService_201807 = 201807
    TaskService_201808 = 201808
    TaskService_201809 = 201809
    ' Replicación Precios SPO7
    ReplicacionPrecios_201900 = 201900
    ' micos
    ' * Usado Codigos Replicación C#
    Jalsavelnda_202000 = 202000 'Versión 1 . No usado . Jalsavelnda
    ''' <summary>
    ''' Jalsavelnda covers 202000 to 202004. The next block jumps to 202200.
    ''' </summary>
    Jalsavelnda_202001 = 202001
    Jalsavelnda_202002 = 202002
    Jalsavelnda_202003 = 202003 ' Sabe Función Contabilidad
    Jalsavelnda_202004 = 202004 ' Mesa Multiple
    ' Personal Pagos Parcial
    PagosParciales_202200 = 202200
    ''' <summary>
    ''' PagosParciales: 202200 (above) and 202201 only.
    ''' </summary>
    PagosParciales_202201 = 202201
    ' WebLink - Crear Cliente
    CreateCustomerInvalidCode = 202300
    CreateCustomerCodeLimit = 202301
    CreateCustomerAlreadyExists = 202302
    CreateCustomerFiscalNameEmpty = 202303
    CreateCustomerCommercialNameEmpty = 202304
    CreateCustomerInvalidDiscount = 202305
    CreateCustomerInvalidPaymentMode = 202306
    CreateCustomerPaymentModeNotFound = 202307
    CreateCustomerRepresentativeNotFound = 202308
    CreateCustomerInvalidArea = 202309
    CreateCustomerAreaNotFound = 202310
    CreateCustomerInvalidVatCode = 202311
    CreateCustomerVatCodeNotFound = 202312
    CreateCustomerInvalidRate = 202313
    CreateCustomerRateNotFound = 202314
    CreateCustomerLocked = 202315
    CreateCustomerValidationErrors = 202316
    CreateCustomerSaveFailed = 202317
    CreateCustomerOverwriteNotAllowed = 202318
    CreateCustomerNewValidationErrors = 202319
    CreateCustomerNewSaveFailed = 202320
    ' WebLink - Modificar Artículo de Perfil
    PerfilFueraDeRango = 202400
    ''' <summary>
    ''' PerfilFueraDeRango (above) is 202400, and the codes step by one up to ErrorSistema at
    ''' 202418, 19 in all. Dto1Sup to Dto5Sup take 202411 to 202415 in order.
    ''' </summary>
    PerfilNoExiste = 202401
    CodigoArticuloFueraDeRango = 202402
    ArticuloNoExiste = 202403
    TextoGraficoLongitudIncorrecta = 202404
    FichaArticuloTavIncorrectaNoExiste = 202405
    FichaArticuloTavIncorrectaTavNoCorresponde = 202406
    DescrGrafLinea1LongitudIncorrecta = 202407
    DescrGrafLinea2LongitudIncorrecta = 202408
    DescrGrafLinea3LongitudIncorrecta = 202409
    ImpresorasAuxLongitudIncorrecta = 202410
    Dto1Sup = 202411
    Dto2Sup = 202412
    Dto3Sup = 202413
    Dto4Sup = 202414
    Dto5Sup = 202415
    ErrorLecturaArticulo = 202416
    ErrorControlado = 202417
    ErrorSistema = 202418
    ' WebLink - Precios de Artículos o Perfiles
    ErroCode_PRICES_CHANGE_FORMAT_INIT_ART_RANGE = 202500
    ErroCode_PRICES_CHANGE_FORMAT_END_ART_RANGE = 202501
    ErroCode_PRICES_CHANGE_FORMAT_INIT_DEPT_RANGE = 202502
    ERRORCODE_PRICES_CHANGE_FORMAT_END_DEPT_RANGE = 202503
    ErroCode_PRICES_CHANGE_FORMAT_MISSORDERED_RANGES = 202504
    ErroCode_PRICES_CHANGFE_FORMAT_DESCRIPTION_SEARCH_TYPE = 202505
    ERRORCODE_PRICES_CHANGE_FORMAT_PROFILE_RANGE = 202506
    ErroCode_PRICES_CHANGE_FORMAT_PROFILE_NOT_EXIST = 202507
    ErroCode_PRICES_CHANGE_FORMAT_PROFILE_READ_ERROR = 202508
    ErroCode_PRICES_CHANGE_FORMAT_PROFILE_COUNT_ERROR = 202509
    ErroCode_PRICES_CHANGE_FORMAT_PROFILE_LIST_ERROR = 202510
    ErroCode_PRICES_CHANGE_FORMAT_ARTICLE_COUNT_ERROR = 202511
    ErroCode_PRICES_CHANGE_FORMAT_ARTICLE_LIST_ERROR = 202512
    ' Impresoras Virtuales
    ImpresorasVirtuales_300000 = 300000
    ''' <summary>
    ''' ImpresorasVirtuales runs from 300000 (above) to 300047, 48 contiguous codes, and opens the
    ''' 300000 range.
    ''' </summary>
    ImpresorasVirtuales_300001 = 300001
    ImpresorasVirtuales_300002 = 300002
    ImpresorasVirtuales_300003 = 300003
    ImpresorasVirtuales_300004 = 300004
    ImpresorasVirtuales_300005 = 300005
    ImpresorasVirtuales_300006 = 300006
    ImpresorasVirtuales_300007 = 300007
    ImpresorasVirtuales_300008 = 300008
    ImpresorasVirtuales_300009 = 300009
    ImpresorasVirtuales_300010 = 300010
    ImpresorasVirtuales_300011 = 300011
    ImpresorasVirtuales_300012 = 300012
    ImpresorasVirtuales_300013 = 300013
    ImpresorasVirtuales_300014 = 300014
    ImpresorasVirtuales_300015 = 300015
    ImpresorasVirtuales_300016 = 300016
    ImpresorasVirtuales_300017 = 300017
    ImpresorasVirtuales_300018 = 300018
    ImpresorasVirtuales_300019 = 300019
    ImpresorasVirtuales_300020 = 300020
    ImpresorasVirtuales_300021 = 300021
    ImpresorasVirtuales_300022 = 300022
    ImpresorasVirtuales_300023 = 300023
    ImpresorasVirtuales_300024 = 300024
    ImpresorasVirtuales_300025 = 300025
    ImpresorasVirtuales_300026 = 300026
    ImpresorasVirtuales_300027 = 300027
    ImpresorasVirtuales_300028 = 300028
    ImpresorasVirtuales_300029 = 300029
    ImpresorasVirtuales_300030 = 300030
    ImpresorasVirtuales_300031 = 300031
    ImpresorasVirtuales_300032 = 300032
    ImpresorasVirtuales_300033 = 300033
    ImpresorasVirtuales_300034 = 300034
    ImpresorasVirtuales_300035 = 300035
    ImpresorasVirtuales_300036 = 300036
    ImpresorasVirtuales_300037 = 300037
    ImpresorasVirtuales_300038 = 300038
    ImpresorasVirtuales_300039 = 300039
    ImpresorasVirtuales_300040 = 300040
    ImpresorasVirtuales_300041 = 300041
    ImpresorasVirtuales_300042 = 300042
    ImpresorasVirtuales_300043 = 300043
    ImpresorasVirtuales_300044 = 300044
    ImpresorasVirtuales_300045 = 300045
    ImpresorasVirtuales_300046 = 300046
    ImpresorasVirtuales_300047 = 300047
    ' Dispositivos Virtuales
    DispositivosVirtuales_301000 = 301000
    ''' <summary>
    ''' DispositivosVirtuales is split into sub-blocks by hundred: 301000-301011, 301100-301102,
    ''' 301200-301206, the 3013xx codes, 301400, 301500, 301600-301602 and 301700-301717.
    ''' </summary>
    DispositivosVirtuales_301001 = 301001
    DispositivosVirtuales_301002 = 301002
    DispositivosVirtuales_301003 = 301003
    DispositivosVirtuales_301004 = 301004
    DispositivosVirtuales_301005 = 301005
    DispositivosVirtuales_301006 = 301006
    DispositivosVirtuales_301007 = 301007
    DispositivosVirtuales_301008 = 301008
    DispositivosVirtuales_301009 = 301009
    DispositivosVirtuales_301010 = 301010
    DispositivosVirtuales_301011 = 301011
    ''' <summary>
    ''' 3011xx holds 301100 to 301102.
    ''' </summary>
    DispositivosVirtuales_301100 = 301100
    DispositivosVirtuales_301101 = 301101
    DispositivosVirtuales_301102 = 301102
    ''' <summary>
    ''' 3012xx holds 301200 to 301206.
    ''' </summary>
    DispositivosVirtuales_301200 = 301200
    DispositivosVirtuales_301201 = 301201
    DispositivosVirtuales_301202 = 301202
    DispositivosVirtuales_301203 = 301203
    DispositivosVirtuales_301204 = 301204
    DispositivosVirtuales_301205 = 301205
    DispositivosVirtuales_301206 = 301206
    ''' <summary>
    ''' The 3013xx values are not contiguous: 301300, 301301, 301303-301308, 301310, 301313, 301316
    ''' and 301320-301330. The numbers in between have no name.
    ''' </summary>
    DispositivosVirtuales_301300 = 301300
    DispositivosVirtuales_301301 = 301301
    DispositivosVirtuales_301303 = 301303
    DispositivosVirtuales_301304 = 301304
    DispositivosVirtuales_301305 = 301305
    DispositivosVirtuales_301306 = 301306
    DispositivosVirtuales_301307 = 301307
    DispositivosVirtuales_301308 = 301308
    DispositivosVirtuales_301310 = 301310
    DispositivosVirtuales_301313 = 301313
    DispositivosVirtuales_301316 = 301316
    DispositivosVirtuales_301320 = 301320
    DispositivosVirtuales_301321 = 301321
    DispositivosVirtuales_301322 = 301322
    DispositivosVirtuales_301323 = 301323
    DispositivosVirtuales_301324 = 301324
    DispositivosVirtuales_301325 = 301325
    DispositivosVirtuales_301326 = 301326
    DispositivosVirtuales_301327 = 301327
    DispositivosVirtuales_301328 = 301328 ' Hosteleria -> Pedidos Entre Terminales
    DispositivosVirtuales_301329 = 301329
    DispositivosVirtuales_301330 = 301330
    ''' <summary>
    ''' 301400 and 301500 each stand alone in their hundred.
    ''' </summary>
    DispositivosVirtuales_301400 = 301400
    DispositivosVirtuales_301500 = 301500
    ''' <summary>
    ''' 3016xx holds 301600 to 301602.
    ''' </summary>
    DispositivosVirtuales_301600 = 301600
    DispositivosVirtuales_301601 = 301601
    DispositivosVirtuales_301602 = 301602
    ''' <summary>
    ''' 3017xx runs from 301700 to 301717, eighteen codes, and is the last sub-block of this range.
    ''' </summary>
    DispositivosVirtuales_301700 = 301700
    DispositivosVirtuales_301701 = 301701
    DispositivosVirtuales_301702 = 301702
    DispositivosVirtuales_301703 = 301703
    DispositivosVirtuales_301704 = 301704
    DispositivosVirtuales_301705 = 301705
    DispositivosVirtuales_301706 = 301706
    DispositivosVirtuales_301707 = 301707
    DispositivosVirtuales_301708 = 301708
    DispositivosVirtuales_301709 = 301709
    DispositivosVirtuales_301710 = 301710
    DispositivosVirtuales_301711 = 301711
    DispositivosVirtuales_301712 = 301712
    DispositivosVirtuales_301713 = 301713
    DispositivosVirtuales_301714 = 301714 ' NO USADO
    DispositivosVirtuales_301715 = 301715 ' NO USADO -> Hosteleria -> Registro de Eventos
    DispositivosVirtuales_301716 = 301716 ' Nuevo Socket Replicación Registro Eventos de Clientes
    DispositivosVirtuales_301717 = 301717 ' Para saber si las cabeceras con origen TPV son realmente del sistema 3 (SPO7) y poder restringir los cambios
    ' Sistema de Confirmación
    Confirmacion_400100 = 400100
    ''' <summary>
    ''' The 400000 range starts here: Confirmacion runs from 400100 (above) to 400103.
    ''' </summary>
    Confirmacion_400101 = 400101
    Confirmacion_400102 = 400102
    Confirmacion_400103 = 400103
    ' Propiedades
    Propiedades_400200 = 400200
    ''' <summary>
    ''' Propiedades: 400200 (above) and 400201.
    ''' </summary>
    Propiedades_400201 = 400201
    ' Control Mdoificacion Objetos Escritos en Terminales
    ControlModificacion_400300 = 400300 ' Obsoleto
    ''' <summary>
    ''' ControlModificacion runs from 400300 (above) to 400334, 35 codes.
    ''' </summary>
    ControlModificacion_400301 = 400301
    ControlModificacion_400302 = 400302
    ControlModificacion_400303 = 400303
    ControlModificacion_400304 = 400304
    ControlModificacion_400305 = 400305
    ControlModificacion_400306 = 400306
    ControlModificacion_400307 = 400307
    ControlModificacion_400308 = 400308
    ControlModificacion_400309 = 400309
    ControlModificacion_400310 = 400310
    ControlModificacion_400311 = 400311
    ControlModificacion_400312 = 400312
    ControlModificacion_400313 = 400313
    ControlModificacion_400314 = 400314
    ControlModificacion_400315 = 400315
    ControlModificacion_400316 = 400316
    ControlModificacion_400317 = 400317
    ControlModificacion_400318 = 400318
    ControlModificacion_400319 = 400319
    ControlModificacion_400320 = 400320
    ControlModificacion_400321 = 400321
    ControlModificacion_400322 = 400322
    ControlModificacion_400323 = 400323
    ControlModificacion_400324 = 400324
    ControlModificacion_400325 = 400325
    ControlModificacion_400326 = 400326
    ControlModificacion_400327 = 400327
    ControlModificacion_400328 = 400328
    ControlModificacion_400329 = 400329
    ControlModificacion_400330 = 400330
    ControlModificacion_400331 = 400331
    ControlModificacion_400332 = 400332
    ControlModificacion_400333 = 400333
    ControlModificacion_400334 = 400334
    ' Envio y Recepcion de Cartas Via Socket
    EnvioCartas_400600 = 400600
    ''' <summary>
    ''' EnvioCartas: 400600 (above) and 400601.
    ''' </summary>
    EnvioCartas_400601 = 400601
    ' Replicación Personal y Puestos Nuevo
    ReplicacionPersonal_400700 = 400700
    ''' <summary>
    ''' ReplicacionPersonal runs from 400700 (above) to 400733, 34 codes. ConfigCanjes then takes
    ''' 400800 alone.
    ''' </summary>
    ReplicacionPersonal_400701 = 400701
    ReplicacionPersonal_400702 = 400702
    ReplicacionPersonal_400703 = 400703
    ReplicacionPersonal_400704 = 400704
    ReplicacionPersonal_400705 = 400705 ' Carta
    ReplicacionPersonal_400706 = 400706
    ReplicacionPersonal_400707 = 400707
    ReplicacionPersonal_400708 = 400708
    ReplicacionPersonal_400709 = 400709
    ReplicacionPersonal_400710 = 400710
    ReplicacionPersonal_400711 = 400711
    ReplicacionPersonal_400712 = 400712
    ReplicacionPersonal_400713 = 400713
    ReplicacionPersonal_400714 = 400714
    ReplicacionPersonal_400715 = 400715
    ReplicacionPersonal_400716 = 400716
    ReplicacionPersonal_400717 = 400717
    ReplicacionPersonal_400718 = 400718
    ReplicacionPersonal_400719 = 400719
    ReplicacionPersonal_400720 = 400720 ' Descarga Modulos Formacion
    ReplicacionPersonal_400721 = 400721
    ReplicacionPersonal_400722 = 400722 ' Usuarios Web
    ReplicacionPersonal_400723 = 400723 ' Ficheros Carta
    ReplicacionPersonal_400724 = 400724
    ReplicacionPersonal_400725 = 400725
    ReplicacionPersonal_400726 = 400726
    ReplicacionPersonal_400727 = 400727
    ReplicacionPersonal_400728 = 400728
    ReplicacionPersonal_400729 = 400729
    ReplicacionPersonal_400730 = 400730
    ReplicacionPersonal_400731 = 400731 ' Transacciones de Caja (Venta Directa)
    ReplicacionPersonal_400732 = 400732 'vellaLio
    ReplicacionPersonal_400733 = 400733 'puesto estandar
    ' Config Canjes
    ConfigCanjes_400800 = 400800
    ' Replicación Estados Mesas
    EstadosMesas_401100 = 401100
    ''' <summary>
    ''' EstadosMesas runs from 401100 (above) to 401112, thirteen codes.
    ''' </summary>
    EstadosMesas_401101 = 401101
    EstadosMesas_401102 = 401102
    EstadosMesas_401103 = 401103
    EstadosMesas_401104 = 401104
    EstadosMesas_401105 = 401105
    EstadosMesas_401106 = 401106
    EstadosMesas_401107 = 401107
    EstadosMesas_401108 = 401108 ' Usada -> Observada
    EstadosMesas_401109 = 401109
    EstadosMesas_401110 = 401110
    EstadosMesas_401111 = 401111
    EstadosMesas_401112 = 401112
    ' Camareros
    Camareros_401200 = 401200
    ''' <summary>
    ''' Camareros runs from 401200 (above) to 401217, eighteen codes.
    ''' </summary>
    Camareros_401201 = 401201
    Camareros_401202 = 401202
    Camareros_401203 = 401203
    Camareros_401204 = 401204
    Camareros_401205 = 401205
    Camareros_401206 = 401206
    Camareros_401207 = 401207
    Camareros_401208 = 401208
    Camareros_401209 = 401209
    Camareros_401210 = 401210
    Camareros_401211 = 401211
    Camareros_401212 = 401212
    Camareros_401213 = 401213
    Camareros_401214 = 401214
    Camareros_401215 = 401215
    Camareros_401216 = 401216
    Camareros_401217 = 401217
    ' Replicación Fichajes Restaurante
    Fichajes_401900 = 401900
    ''' <summary>
    ''' Fichajes runs from 401900 (above) to 401912, thirteen codes.
    ''' </summary>
    Fichajes_401901 = 401901
    Fichajes_401902 = 401902
    Fichajes_401903 = 401903
    Fichajes_401904 = 401904
    Fichajes_401905 = 401905
    Fichajes_401906 = 401906
    Fichajes_401907 = 401907
    Fichajes_401908 = 401908
    Fichajes_401909 = 401909
    Fichajes_401910 = 401910
    Fichajes_401911 = 401911    ' No implementado
    Fichajes_401912 = 401912
    ' Escritura Tickets Ultimo
    Tickets_402000 = 402000
    ''' <summary>
    ''' Tickets runs from 402000 (above) to 402019, twenty codes.
    ''' </summary>
    Tickets_402001 = 402001
    Tickets_402002 = 402002
    Tickets_402003 = 402003
    Tickets_402004 = 402004 ' NS4
    Tickets_402005 = 402005
    Tickets_402006 = 402006
    Tickets_402007 = 402007 ' NS4
    Tickets_402008 = 402008 ' Terminal a Servidor
    Tickets_402009 = 402009 ' Hosteleria
    Tickets_402010 = 402010 ' Control Azotea
    Tickets_402011 = 402011 ' Lanzador
    Tickets_402012 = 402012 ' Con Identificador de Terminal
    Tickets_402013 = 402013 ' Para Trabajar con Id Cliente Cuenta Abierta
    Tickets_402014 = 402014 ' Puntos Cliente -> Acumula Puntos
    Tickets_402015 = 402015 ' Puntos Cliente -> Paga Puntos
    Tickets_402016 = 402016
    Tickets_402017 = 402017 ' DevolucionSinFactura
    Tickets_402018 = 402018 '08/06/2017 ' Lanzar Pago Desde Cliente
    Tickets_402019 = 402019 '01/09/2017 ' Con Comunicaciones TPV - Servidor
    ' Pices ***********************************************************************************
    DescargaManuales_402400 = 402400   ' File Descarga Manuales
    ' Terminales Silencio Ds - Dsw
    TerminalesSilencio_402600 = 402600
    ' MultiLocal
    MultiLocal_402700 = 402700
    ''' <summary>
    ''' MultiLocal runs from 402700 (above) to 402704. The 402704 member sits under its own heading
    ''' but continues the same numbering.
    ''' </summary>
    MultiLocal_402701 = 402701
    MultiLocal_402702 = 402702
    MultiLocal_402703 = 402703
    ' Las Mejores 
    MultiLocal_402704 = 402704
    ' Pasarela Google Pay
    GooglePay_402800 = 402800
    ''' <summary>
    ''' GooglePay: 402800 (above) to 402802.
    ''' </summary>
    GooglePay_402801 = 402801
    GooglePay_402802 = 402802
    ' Fin Pices ****************************************************************************
    '-----------------------------------
    ' Avanzados
    ' Inicio Reservado
    ' ----------------------------------
    ' Servidor Ejecución Códigos C#
    ' *-------------------------------
    ' * '405000'       'Ejecutar Función Remota
    ' * '406000'       'Ejecutar Consulta Remota
    ' *-------------------------------
    ' * '500000'       'Ejecutar Función Remota Codigo C#->SERVER.ejecutarCodigoCS
    ' * 
    ' ----------------------------------
    ' Fin Reservado
    ' Avanzados
    '------------------------------------

    ' Bloque para incluir nuevas funciones entre empresas
    ' Inicio Reservado
    Empresas_403000 = 403000
    ''' <summary>
    ''' Empresas reuses one prefix across several hundreds: 403000-403012 here, then 403200-403201,
    ''' 403400-403401, 403500-403507 and 406900. These are distinct values, not one block.
    ''' </summary>
    Empresas_403001 = 403001   ' Consulta Datos Client desde SPO7
    Empresas_403002 = 403002
    Empresas_403003 = 403003
    Empresas_403004 = 403004
    Empresas_403005 = 403005
    Empresas_403006 = 403006
    Empresas_403007 = 403007
    Empresas_403008 = 403008
    Empresas_403009 = 403009
    Empresas_403010 = 403010
    Empresas_403011 = 403011   ' Consultas Etiquetas de Personal
    Empresas_403012 = 403012
    ''' <summary>
    ''' PuntosCliente: 403100 to 403113, fourteen codes.
    ''' </summary>
    PuntosCliente_403100 = 403100
    PuntosCliente_403101 = 403101   ' Lista Clientes Puntos Cliente
    PuntosCliente_403102 = 403102   ' Actualizar Clientes
    PuntosCliente_403103 = 403103
    PuntosCliente_403104 = 403104
    PuntosCliente_403105 = 403105   ' ProndrarPuntos Cliente
    PuntosCliente_403106 = 403106   ' Añadir Clientes
    PuntosCliente_403107 = 403107   ' Borrar Clientes
    PuntosCliente_403108 = 403108   ' Clientes Consumo Mensual # Cliente Diario
    PuntosCliente_403109 = 403109
    PuntosCliente_403110 = 403110
    PuntosCliente_403111 = 403111
    PuntosCliente_403112 = 403112
    PuntosCliente_403113 = 403113
    Empresas_403200 = 403200
    Empresas_403201 = 403201
    ''' <summary>
    ''' Fidelizacion: 403300 to 403314, fifteen codes.
    ''' </summary>
    Fidelizacion_403300 = 403300
    Fidelizacion_403301 = 403301
    Fidelizacion_403302 = 403302
    Fidelizacion_403303 = 403303
    Fidelizacion_403304 = 403304
    Fidelizacion_403305 = 403305
    Fidelizacion_403306 = 403306
    Fidelizacion_403307 = 403307
    Fidelizacion_403308 = 403308
    Fidelizacion_403309 = 403309   ' NS4 Cuestionario Fidelizacion Cliente
    Fidelizacion_403310 = 403310   ' Cuestionario Fidelizacion Google Form
    Fidelizacion_403311 = 403311   ' NS4
    Fidelizacion_403312 = 403312   ' Cliente Fideldad Destino
    Fidelizacion_403313 = 403313
    Fidelizacion_403314 = 403314
    Empresas_403400 = 403400
    Empresas_403401 = 403401
    Empresas_403500 = 403500
    Empresas_403501 = 403501
    Empresas_403502 = 403502
    Empresas_403503 = 403503
    Empresas_403504 = 403504
    Empresas_403505 = 403505
    Empresas_403506 = 403506
    Empresas_403507 = 403507
    ''' <summary>
    ''' Registros_403500 and Registros_403501 have the same values as Empresas_403500 and
    ''' Empresas_403501. Equal members compare equal, AddError writes the same number for either,
    ''' and ToString or Enum.GetName for those values returns one of the two names, not a fixed one.
    ''' </summary>
    Registros_403500 = 403500
    Registros_403501 = 403501
    ''' <summary>
    ''' From Distribucion on, most blocks take their own hundred (403600, 403700 and so on up to
    ''' 406800) and count up by one from its start.
    ''' </summary>
    Distribucion_403600 = 403600   ' Registros Servicio Distribucion
    Distribucion_403601 = 403601
    Distribucion_403602 = 403602
    Distribucion_403603 = 403603
    Logistica_403700 = 403700   ' Registros Servicio Logistica
    ''' <summary>
    ''' Logistica_403601 has the value 403601, the same as Distribucion_403601, so the two are
    ''' equal. The other Logistica codes are in 4037xx.
    ''' </summary>
    Logistica_403601 = 403601
    Logistica_403702 = 403702
    Logistica_403703 = 403703
    Logistica_403704 = 403704
    ''' <summary>
    ''' Pedidos: 403800 to 403803. Produccion follows with 403900 and 403901.
    ''' </summary>
    Pedidos_403800 = 403800   ' Registros Servicio Pedidos
    Pedidos_403801 = 403801
    Pedidos_403802 = 403802
    Pedidos_403803 = 403803
    Produccion_403900 = 403900   ' Registros Servicio Produccion
    Produccion_403901 = 403901
    ''' <summary>
    ''' Charcuteria starts at 404001, and no member has 404000.
    ''' </summary>
    Charcuteria_404001 = 404001   ' Charcuteria
    Charcuteria_404002 = 404002
    Charcuteria_404003 = 404003
    RepertorioClientes_404100 = 404100   ' Registros Servicio Repertorio Clientes
    ''' <summary>
    ''' Tienda runs from 404200 to 404208, then jumps to 404251.
    ''' </summary>
    Tienda_404200 = 404200   ' Registros Servicio Tienda
    Tienda_404201 = 404201
    Tienda_404202 = 404202
    Tienda_404203 = 404203   ' NS4
    Tienda_404204 = 404204   ' Venta Oculta Almacen
    Tienda_404205 = 404205   ' Venta Online
    Tienda_404206 = 404206
    Tienda_404207 = 404207   ' ArticulosImagenes
    Tienda_404208 = 404208   ' NS4 Articulos
    Tienda_404251 = 404251   ' SPO7 Articulos
    ''' <summary>
    ''' ArchivosRegistro: 404300 to 404304.
    ''' </summary>
    ArchivosRegistro_404300 = 404300
    ArchivosRegistro_404301 = 404301
    ArchivosRegistro_404302 = 404302
    ArchivosRegistro_404303 = 404303   ' Recoger Archivos Registro
    ArchivosRegistro_404304 = 404304
    ''' <summary>
    ''' Servicio spans two hundreds: 404400-404401 and 404500-404502.
    ''' </summary>
    Servicio_404400 = 404400
    Servicio_404401 = 404401   ' NS4
    Servicio_404500 = 404500   ' NS4
    Servicio_404501 = 404501
    Servicio_404502 = 404502   ' Responsable
    ''' <summary>
    ''' Alergenos: 404600 to 404606.
    ''' </summary>
    Alergenos_404600 = 404600   ' Alergenos
    Alergenos_404601 = 404601
    Alergenos_404602 = 404602
    Alergenos_404603 = 404603
    Alergenos_404604 = 404604
    Alergenos_404605 = 404605
    Alergenos_404606 = 404606
    ''' <summary>
    ''' Articulos: 404700 to 404707.
    ''' </summary>
    Articulos_404700 = 404700   ' Articulos Familias Atributos # Cabecera Articulos
    Articulos_404701 = 404701
    Articulos_404702 = 404702
    Articulos_404703 = 404703
    Articulos_404704 = 404704
    Articulos_404705 = 404705   ' Etiquetado de Articulos
    Articulos_404706 = 404706
    Articulos_404707 = 404707
    ''' <summary>
    ''' Juguetes and Nomina open the 4048xx and 4049xx hundreds.
    ''' </summary>
    Juguetes_404800 = 404800   ' Juguetes
    Nomina_404900 = 404900   ' Detalle Nomina
    Nomina_404901 = 404901
    ''' <summary>
    ''' From 405000 to 405400, each hundred holds one block of one or two codes:
    ''' MovimientosMercancia 405000, Retiradas 405100, CierreDia 405200, Recorridos 405300-405301
    ''' and ServicioPerdidos 405400.
    ''' </summary>
    MovimientosMercancia_405000 = 405000   ' Repertorio Movimientos Mercancia
    Retiradas_405100 = 405100   ' Retiradas
    CierreDia_405200 = 405200   ' CierreDia
    Recorridos_405300 = 405300   ' Recorridos
    Recorridos_405301 = 405301
    ServicioPerdidos_405400 = 405400   ' ServicioPerdidos
    ''' <summary>
    ''' ExistenciaMateriasPrimas runs from 405500 to 405503, Analiticas from 405600 to 405603, and
    ''' Aparejos from 405700 to 405702.
    ''' </summary>
    ExistenciaMateriasPrimas_405500 = 405500   ' ExistenciaMateriasPrimas
    ExistenciaMateriasPrimas_405501 = 405501
    ExistenciaMateriasPrimas_405502 = 405502
    ExistenciaMateriasPrimas_405503 = 405503   ' NS4 -> Mantenimiento
    Analiticas_405600 = 405600
    Analiticas_405601 = 405601
    Analiticas_405602 = 405602
    Analiticas_405603 = 405603   ' Resultados Analíticas NS4
    Aparejos_405700 = 405700   ' Apareijos
    Aparejos_405701 = 405701
    Aparejos_405702 = 405702
    ''' <summary>
    ''' MesasRestaurante: 405800 to 405803.
    ''' </summary>
    MesasRestaurante_405800 = 405800   ' Mesas Restauarnte
    MesasRestaurante_405801 = 405801
    MesasRestaurante_405802 = 405802
    MesasRestaurante_405803 = 405803   ' Pantallas
    ClientesRepertorio_405900 = 405900   ' Clientes Repertorio
    Contadores_406000 = 406000   ' Contadores
    ''' <summary>
    ''' Incidencias: 406100 to 406104.
    ''' </summary>
    Incidencias_406100 = 406100   ' Incidencias
    Incidencias_406101 = 406101
    Incidencias_406102 = 406102
    Incidencias_406103 = 406103
    Incidencias_406104 = 406104
    ControlProduccion_406200 = 406200   ' Control Producción
    ''' <summary>
    ''' Baneras: 406300 to 406302.
    ''' </summary>
    Baneras_406300 = 406300   ' Bañeras
    Baneras_406301 = 406301
    Baneras_406302 = 406302
    ''' <summary>
    ''' Vehiculos: 406400 to 406405.
    ''' </summary>
    Vehiculos_406400 = 406400   ' Vehiculos
    Vehiculos_406401 = 406401
    Vehiculos_406402 = 406402
    Vehiculos_406403 = 406403
    Vehiculos_406404 = 406404   ' Retirada de Contenedores
    Vehiculos_406405 = 406405
    ''' <summary>
    ''' Averias: 406500 to 406504.
    ''' </summary>
    Averias_406500 = 406500   ' Devolución Averias Vehiculo
    Averias_406501 = 406501
    Averias_406502 = 406502
    Averias_406503 = 406503
    Averias_406504 = 406504
    ''' <summary>
    ''' Repartos, VentaOCible and Reservas each hold one code: 406600, 406700 and 406800.
    ''' </summary>
    Repartos_406600 = 406600   ' Repartos
    VentaOCible_406700 = 406700   ' VentaOCible
    Reservas_406800 = 406800   ' bocadillos Reservas
    ''' <summary>
    ''' Highest value before the PasarelaVirtual block, which jumps to 999999901.
    ''' </summary>
    Empresas_406900 = 406900

    '-----------------------------------------------
    ' Pasarelas Virtuales API Pasarela
    ' Inicio Reservado
    ' * Se Reserva para Interfaz Pasarela Virtual API
    ' * para Pasarelas Virtuales con y sin datáfono
    PasarelaVirtual_999999901 = 999999901
    ''' <summary>
    ''' This member has no explicit value, so VB gives it the previous value plus one, 999999902;
    ''' the block ends at PasarelaVirtual_999999909 = 999999909. Inserting or reordering a member
    ''' here shifts every later value, and the names then stop matching their numbers.
    ''' </summary>
    PasarelaVirtual_999999902
    PasarelaVirtual_999999903
    PasarelaVirtual_999999904
    PasarelaVirtual_999999905
    PasarelaVirtual_999999906
    PasarelaVirtual_999999907
    PasarelaVirtual_999999908
    PasarelaVirtual_999999909
    ' Fin Reservado
    ' Pasarelas Virtuales API Pasarela
    '-----------------------------------------------

  End Enum

  ''' <summary>
  ''' Adds "code: text" as a new line of mensaje, the error text a command hands back.
  ''' </summary>
  Public Sub AddError(ByRef mensaje As String, ByVal codigo As ErrorCode, ByVal texto As String)
    ' CInt turns the code into its number, so only the number reaches the text: Tarifas_200501
    ' with texto "x" yields "200501: x". A Nothing texto formats as empty, giving "200501: ".
    Dim Linea As String = String.Format("{0}: {1}", CInt(codigo), texto)
    ' When mensaje is Nothing or empty, it becomes the line; later calls add a CRLF and then the
    ' line. Two calls give "200501: a" & vbCrLf & "100003: b", with no trailing break. ByRef
    ' writes the result back to the caller's variable.
    If String.IsNullOrEmpty(mensaje) Then mensaje = Linea Else mensaje &= vbCrLf & Linea
  End Sub
End Module

''' <summary>
''' Contract for label providers addressed by a Decimal code. Tipo and Nombre identify the provider.
''' The other members look up a label, a template or a path for a code, read and write files, print
''' for a code and clear.
''' </summary>
Public Interface LabelProviderBase
  ''' <summary>
  ''' Tipo and Nombre are read-only, so callers cannot change them through this interface.
  ''' </summary>
  ReadOnly Property Tipo As Integer
  ReadOnly Property Nombre As String
  Function ObtenerEtiqueta(ByVal codigo As Decimal) As String
  Function ObtenerPlantilla(ByVal codigo As Decimal) As String
  Function LeerFichero(ByVal fichero As System.IO.FileInfo) As String
  ''' <summary>
  ''' GuardarFichero takes a code and content and returns a FileInfo, the same type LeerFichero
  ''' takes to return text.
  ''' </summary>
  Function GuardarFichero(ByVal codigo As Decimal, ByVal contenido As String) As System.IO.FileInfo
  Function ObtenerRuta(ByVal codigo As Decimal) As String
  Sub Imprimir(ByVal codigo As Decimal)
  ''' <summary>
  ''' Imprimir and Limpiar return nothing, so a caller gets no result from them through this
  ''' contract.
  ''' </summary>
  Sub Limpiar()
End Interface
