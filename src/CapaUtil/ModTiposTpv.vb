' Defines the shared point-of-sale vocabulary as types nested in one class. The enumerations cover
' document, series, payment, order, offer and key-function kinds. The structures hold data for an
' on-screen item with an image, colours and three text lines, for happy-hour pricing, for store
' and department offers, and for up to three size or colour dimensions. Behaviour is limited to
' EstructuraPLU.Clone, the InfoHoraFeliz constructor and the TallaColorCopa text builder.
' DefaultValue attributes are metadata only: an unassigned field or variable of any of these enums
' still holds zero. Several enums leave values implicit, so member order there fixes the numbers.
Imports System.Drawing

Public Class ModTiposTpv

    ''' <summary>
    ''' Fields declared with Dim in a structure are public, so callers read and write them directly.
    ''' Because this is a value type, plain assignment already copies every field. Clone returns the
    ''' same copy boxed as Object for ICloneable callers, who must cast it back.
    ''' </summary>
    <Serializable()>
    Public Structure EstructuraPLU
        Implements ICloneable

        Dim AnchoImagen As Integer
        Dim AltoImagen As Integer
        Dim Foto As String
        Dim ColorFondo As Color
        Dim ColorLetra As Color
        Dim TextoLinea1 As String
        Dim TextoLinea2 As String
        Dim TextoLinea3 As String
        Dim Subtitulo As Boolean
        Dim TextoSubtitulo As String
        Dim NumeroBalanza As Integer
        Dim Descripcion As String
        Dim Codigo As String
        Dim CodigoEnlace As Integer 'Codigo de ENTERO para sacar el PLU
        Dim Index As Integer
        ''' <summary>
        ''' A fresh structure has zero here, which is ElementosMaxipantalla.PLU.
        ''' </summary>
        Dim TipoElemento As ModTiposTpv.ElementosMaxipantalla
        Dim Deshabilitado As Boolean

        ''' <summary>
        ''' Copies field by field. A field added to the structure but not listed here comes back at
        ''' its default (Nothing, 0, False or Color.Empty). Sharing string references is harmless
        ''' because strings are immutable, and Color is a value type.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retval As New ModTiposTpv.EstructuraPLU

            retval.AnchoImagen = Me.AnchoImagen
            retval.AltoImagen = Me.AltoImagen
            retval.Foto = Me.Foto
            retval.ColorFondo = Me.ColorFondo
            retval.ColorLetra = Me.ColorLetra
            retval.TextoLinea1 = Me.TextoLinea1
            retval.TextoLinea2 = Me.TextoLinea2
            retval.TextoLinea3 = Me.TextoLinea3
            retval.Subtitulo = Me.Subtitulo
            retval.TextoSubtitulo = Me.TextoSubtitulo
            retval.NumeroBalanza = Me.NumeroBalanza
            retval.Descripcion = Me.Descripcion
            retval.Codigo = Me.Codigo
            retval.CodigoEnlace = Me.CodigoEnlace
            retval.Index = Me.Index
            retval.TipoElemento = Me.TipoElemento
            retval.Deshabilitado = Me.Deshabilitado

            Return retval

        End Function
    End Structure
    ''' <summary>
    ''' Values are implicit, 0 through 3, so PLU is what an unassigned element holds.
    ''' </summary>
    Public Enum ElementosMaxipantalla As Short
        PLU
        PLUVacio
        TeclaSalir
        TeclaMaxipantalla
    End Enum
    ''' <summary>
    ''' The attribute does not change the zero default. An unassigned document type therefore reads
    ''' Indistinto, not TicketBarra.
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)>
    Public Enum TiposDocumento As Integer
        TicketBarra = 1
        FacturaMesa = 2
        Albaran = 3
        FacturaDeAlbaran = 4
        FacturaRectificativa = 5
        TicketMesa = 6
        Indistinto = 0
        ' Kinds the sales screens (CapaDatosProcesos) tell apart from the ones above.
        FacturaSimplificada = 7
        FacturaAutomatica = 8
        TicketRegalo = 9
        TicketCero = 10
        RegistroCaja = 11
        Encargo = 12
        Transferencia = 13
        Pedidos = 14
        Pickings = 15
        UltimoMomento = 16
        Devolucion = 17
        TicketARectificar = 18
        ' Invoice kinds the split-bill dialog titles as an invoice.
        Factura_En_Borrador = 19
        Factura_Esperando_Cobro_Nule = 20
        Factura_Proforma_Nule = 21
    End Enum
    ''' <summary>
    ''' All values are explicit and listed out of numeric order. Members compare by value, so the
    ''' declaration order has no effect.
    ''' </summary>
    Public Enum TipoSerieEnTerminal As Integer
        TicketCero = 12
        RegaloFide = 14
        Rectificativa = 10
        AbonosIvaIncluido = 11
        AbonosIvaAnyadido = 15
        BarraMostrador = 0
        Mesa = 1
        FacturaAlbaran = 2
        ServicioADomicilio = 3
        Albaranes = 4
        NuevoClienteIvaIncluido = 16
        NuevoClienteIvaAnyadido = 17
        AlbaranesComandasFacturadasWeblink = 18
        AlbaranesBalanzaEmisor = 19
        ''' <summary>
        ''' Each DesvioFormaPagoN equals 100 + N; for example, DesvioFormaPago7 is 107 and
        ''' DesvioFormaPago10 is 110.
        ''' </summary>
        DesvioFormaPago1 = 101
        DesvioFormaPago2 = 102
        DesvioFormaPago3 = 103
        DesvioFormaPago4 = 104
        DesvioFormaPago5 = 105
        DesvioFormaPago6 = 106
        DesvioFormaPago7 = 107
        DesvioFormaPago8 = 108
        DesvioFormaPago9 = 109
        DesvioFormaPago10 = 110
        ' Series kinds CapaDatosProcesos's TerminalSeriesCatalog also lists.
        Facturas_z = 20
        Labels = 21
        Labels_MD = 22
        Regularizaciones = 23
        OMI_OP = 24
        OMI_OM = 25
        OMI_TA = 26
        OMC_OP = 27
        OMC_OM = 28
        OMC_TA = 29
        Lolas = 30
        ProformaVenta = 31
        Nota_Provee_GRE = 32
        Nota_Provee_FAC = 33
        Nota_Provee_CASHG = 34
        NotaArqueo = 35
    End Enum
    <System.ComponentModel.DefaultValue(0)>
    Public Enum TipoLineaIdioma As Short
        Normal = 0
        DescripcionLibre = 1
        Proporción = 2
        Combinado = 3
    End Enum
    ''' <summary>
    ''' No member is zero, so an unassigned value names no member, and ToString on it gives "0".
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)>
    Public Enum SistemasDeTrabajo As Short
        BarraMesas = 1
        SoloBarra = 2
        SoloMesas = 3
        Tarifador = 4
    End Enum
    ''' <summary>
    ''' As with SistemasDeTrabajo, zero is unnamed and the first member starts at 1.
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)>
    Public Enum ModosTrabajoIVA As Short
        IVAPorArticulo = 1
        IVAGeneral = 2
        IVAPorCliente = 3
    End Enum
    <System.ComponentModel.DefaultValue(0)>
    Public Enum ModosBalanza As Short
        Desactivado = 0
        PorOperacion = 1
        PorMovimiento = 2
    End Enum
    <System.ComponentModel.DefaultValue(1)>
    Public Enum PagosDirectos As Short
        Desactivado = 1
        Activado = 2
        ActivadoSoloSinCliente = 3
        ActivadoSoloConCliente = 4
    End Enum
    ''' <summary>
    ''' Seven independent flags, all False in a fresh structure.
    ''' </summary>
    Public Structure PreciosTemporales
        Dim P1 As Boolean
        Dim P2 As Boolean
        Dim P3 As Boolean
        Dim P4 As Boolean
        Dim P5 As Boolean
        Dim Tarifas As Boolean
        Dim Pactados As Boolean
    End Structure
    ''' <summary>
    ''' Implicit values: Normal 0, Combinado 1, Mitad 2.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)>
    Public Enum CombinacionesPlus As Short
        Normal
        Combinado
        Mitad
    End Enum
    ''' <summary>
    ''' Implicit values run from Plus 0 to SubgruposSuplementos 5.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)>
    Public Enum ContenidoPLUs As Integer
        Plus
        Subdepartamentos
        Maxipantalla
        Comentarios
        Suplementos
        SubgruposSuplementos
    End Enum
    <System.ComponentModel.DefaultValue(0)>
    Public Enum TiposPLUs As Short
        PLU
        Departamento
        Comentario
        GrupoComentario
    End Enum
    ''' <summary>
    ''' Values are implicit, from Ninguna 0 to Garnotra 21. Inserting a member mid-list shifts every
    ''' later number.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)>
    Public Enum UtilidadesEspecialesTpv As Short
        Ninguna
        Quiron
        DevoluIVA
        TarjetaClassicCliente
        TarjetaClassicVip
        ListadosEspeciales
        EnvioComuTaC
        SuTurnoMasUno
        StockEditarAlbaranes
        StockEditarComprobacionStock
        BalanzaPcDesbloquear
        BalanzaPcOcultarMostrar
        BalanzaPcOcultar
        BalanzaPcMostrar
        BalanzaPcUtils
        MostrarTotalDocumento
        CambiarPerfil
        MostrarCreditoClientes
        TransferenciaPagoMasivo
        LeerFidelizacionZuplyit
        BubbleCerdanya
        Garnotra
    End Enum
    ''' <summary>
    ''' The groups occupy separate ranges, so a value's range shows its group. Key codes run from 8
    ''' to 131, navigation from 501 to 599, TPV functions from 1000 to 1126, and the special entries
    ''' are Vacia 0 and 1999 to 2001. All values fit in Short.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)>
    Public Enum FuncionesTpv As Short
        Vacia = 0
        TpvBarraMesa = 1000
        TpvMesa = 1001
        TpvSalon = 1002
        TpvTraspasoMesa = 1003
        TpvCubiertos = 1004
        TpvServicioDomicilio = 1005
        TpvRepartidor = 1006
        TpvImporteEntregado = 1007
        TpvAnularLinea = 1008
        TpvBorrarTicket = 1009
        TpvAparcarTicket = 1010
        TpvTicketFactura = 1011
        TpvCajon = 1012
        TpvCobros = 1013
        TpvCaja = 1014
        TpvReimprimirTicket = 1015
        TpvAbonarTicket = 1016
        TpvComprobante = 1017
        TpvDividirFactura = 1018
        TpvSepararFactura = 1019
        TpvTransferenciaPago = 1020
        TpvEmpleado = 1021
        TpvImpresorasAuxiliares = 1022
        TpvNivelPlatos = 1023
        TpvPesoUnidades = 1024
        TpvPrecio = 1025
        TpvInvitacion = 1026
        TpvRegalo = 1027
        TpvConsumoPersonal = 1028
        TpvConsumicion = 1029
        TpvDescuento = 1030
        TpvRecargo = 1031
        TpvPLU = 1032
        TpvPropina = 1033
        TpvCombinado = 1034
        TpvComentarios = 1035
        TpvSuplementos = 1036
        TpvMenu = 1037
        TpvFastFood = 1038
        TpvFracciones = 1039
        TpvDesglose = 1040
        TpvConsumosSD = 1041
        TpvRoturas = 1042
        TpvPedidosCentral = 1043
        TpvCliente = 1044
        TpvHistorialVisa = 1045
        TpvTarar = 1046
        TpvReservaMesas = 1047
        TpvValesEmitidos = 1048
        TpvAlbaranes = 1049
        TpvCargarTarjeta = 1050
        TpvSaldoTarjeta = 1051
        TpvMaxipantalla = 1052
        TpvPreciosTemporales = 1053
        TpvEncargos = 1054
        TpvConsultaStockPrecio = 1055
        TpvUtilidades = 1056
        TpvPeso = 1057
        TpvUnidades = 1058
        TpvUnidadesIncrementar = 1059
        TpvUnidadesDecrementar = 1060
        TpvJuntarMesas = 1061
        TpvConsolaImpresoras = 1062
        TpvActivarImpresionTicket = 1063
        TpvPagoDirecto = 1064
        TpvConsultaDocumentos = 1065
        TpvDiestroZurdo = 1066
        TpvComentariosCabecera = 1067
        TpvEnviarMensaje = 1068
        TpvMensajesRecibidos = 1069
        TpvDescuentoLinea = 1070
        TpvFacturasRectificativas = 1071
        TpvControlPresencia = 1072
        TpvControlUsuario = 1073
        TpvUtilidadExterna = 1074
        TpvDevolucion = 1075
        TpvDevolverPercha = 1076
        TpvPlanning = 1077
        TpvBonos = 1078
        TpvHistorial = 1079
        TpvTratamiento = 1080
        TpvHistorialRecargas = 1081
        TpvDepositoReserva = 1082
        TpvArreglos = 1083
        TpvNotasCliente = 1084
        TpvChequeRegalo = 1085
        TpvChequesRegaloEmitidos = 1086
        TpvPedidoAlmacen = 1087
        TpvUtilidadesCajon = 1088
        TpvDesbloquearHandys = 1089
        TpvServidorMensajes = 1090
        TpvCrearCodigosAlternativos = 1091
        TpvCeroBalanza = 1092
        TpvBorrarTaraBalanza = 1093
        TpvJalterixWeb = 1094
        TpvWifiManual = 1095
        TpvCajaDeposito = 1096
        TpvPack = 1097
        TpvLeerScaner = 1098
        TpvSuTurno = 1099
        TpvConsolaJalsavelnda = 1100
        TpvEncargosRapidos = 1101
        TpvCajonEspecial = 1102
        TpvAlmacenVirtual = 1103
        TpvServidorJalsavelnda = 1104
        TpvSubmesas = 1105
        TpvPagosComanda = 1106
        TpvRecuperarTicket = 1107
        TPVFusionarArticulosEnMenu = 1108
        TpvFijarTara = 1109
        TpvClienteAlternativo = 1110
        TpvMonitorCocinaVerEstadoComanda = 1111
        TpvMonitorDeEntregas = 1112
        TpvServidoSyleNex = 1113
        TpvAsignarClienteADocumento = 1114
        TpvCoverManager = 1115
        TpvFidelizacionExternaPanelControl = 1116
        TpvCambiarModoSyleNex = 1117
        TpvListaDeEspera = 1118
        TpvAlergias = 1119
        TpvAnyadirPagoComanda = 1120
        TpvMarcharCocina = 1121
        TpvFidelizacionExterna = 1122
        TpvArreglarIvaLite = 1123
        TpvPresupuestos = 1124
        ' Functions zBotoneraTPV draws as graphics.
        BtnRedondeo1Cent = 1125
        BtnRedondeo5Cent = 1126
        ''' <summary>
        ''' These three sit apart from the 1000 block, leaving room for new functions up to 1998.
        ''' </summary>
        TpvUtilidadesEspeciales = 1999
        TpvTeclaProgramada = 2000
        TpvUtilidadExternaEsperando = 2001
        'NO Permitidos a PLU 
        BS = 8
        ''' <summary>
        ''' BS 8 and Enter 13 equal the ASCII backspace and carriage-return codes.
        ''' </summary>
        Shift = 12
        Ctrl = 17
        Alt = 18
        Enter = 13
        'Otras asignaciones
        Tecla00 = 31
        ''' <summary>
        ''' From TeclaEspacio 32 to TeclaZMin 122, each value is the ASCII code of the character its
        ''' name describes. For example, Tecla7 is 55 and TeclaAMay is 65. Codes 91, 93, 94 and 96
        ''' have no member. Tecla00 at 31 sits just below this run.
        ''' </summary>
        TeclaEspacio = 32
        TeclaExclamacionCerrar = 33
        TeclaComillas = 34
        TeclaAlmohadilla = 35
        TeclaDolar = 36
        TeclaPorcentaje = 37
        TeclaAmpersand = 38
        TeclaApostrofe = 39
        TeclaParentesisAbrir = 40
        TeclaParentesisCerrar = 41
        TeclaAsterisco = 42
        TeclaMas = 43
        TeclaComa = 44
        TeclaGuion = 45
        TeclaPunto = 46
        TeclaBarra = 47
        Tecla0 = 48
        Tecla1 = 49
        Tecla2 = 50
        Tecla3 = 51
        Tecla4 = 52
        Tecla5 = 53
        Tecla6 = 54
        Tecla7 = 55
        Tecla8 = 56
        Tecla9 = 57
        TeclaDosPuntos = 58
        TeclaPuntoComa = 59
        TeclaMenorQue = 60
        TeclaIgual = 61
        TeclaMayorQue = 62
        TeclaInterroganteCerrar = 63
        TeclaArroba = 64
        TeclaAMay = 65
        TeclaBMay = 66
        TeclaCMay = 67
        TeclaDMay = 68
        TeclaEMay = 69
        TeclaFMay = 70
        TeclaGMay = 71
        TeclaHMay = 72
        TeclaIMay = 73
        TeclaJMay = 74
        TeclaKMay = 75
        TeclaLMay = 76
        TeclaMMay = 77
        TeclaNMay = 78
        TeclaOMay = 79
        TeclaPMay = 80
        TeclaQMay = 81
        TeclaRMay = 82
        TeclaSMay = 83
        TeclaTMay = 84
        TeclaUMay = 85
        TeclaVMay = 86
        TeclaWMay = 87
        TeclaXMay = 88
        TeclaYMay = 89
        TeclaZMay = 90
        TeclaContrabarra = 92
        TeclaGuionBajo = 95
        TeclaAMin = 97
        TeclaBMin = 98
        TeclaCMin = 99
        TeclaDMin = 100
        TeclaEMin = 101
        TeclaFMin = 102
        TeclaGMin = 103
        TeclaHMin = 104
        TeclaIMin = 105
        TeclaJMin = 106
        TeclaKMin = 107
        TeclaLMin = 108
        TeclaMMin = 109
        TeclaNMin = 110
        TeclaOMin = 111
        TeclaPMin = 112
        TeclaQMin = 113
        TeclaRMin = 114
        TeclaSMin = 115
        TeclaTMin = 116
        TeclaUMin = 117
        TeclaVMin = 118
        TeclaWMin = 119
        TeclaXMin = 120
        TeclaYMin = 121
        TeclaZMin = 122
        TeclaCTrencadaMay = 128
        TeclaCTrencadaMin = 129
        TeclaEnyeMay = 130
        TeclaEnyeMin = 131
        'Dedicadas a navegación en filas y columnas
        InicioHor = 501
        AnteriorHor = 502
        SiguienteHor = 503
        FinHor = 504
        InicioVer = 505
        AnteriorVer = 506
        SiguienteVer = 507
        FinVer = 508
        CursorRight = 509
        CursorLeft = 510
        CursorUp = 511
        CursorDown = 512
        ''' <summary>
        ''' Ayuda and Salir close the navigation block at 598 and 599, well below the first function
        ''' code, 1000.
        ''' </summary>
        Ayuda = 598
        Salir = 599
    End Enum
    ''' <summary>
    ''' WinHandy jumps to 10, so values 4 through 9 name no member.
    ''' </summary>
    Public Enum enumTipoBotonera As Integer
        TPV = 0
        BalanzaPCDibal = 1
        BalanzaPCEpelsa = 2
        BalanzaPCIpesa = 3
        WinHandy = 10
    End Enum
    Public Enum OpcionAlCerrar As Integer
        Nada = 0
        Preguntar = 1
        Cerrar = 2
        CerrarSinImprimir = 3
    End Enum
    ''' <summary>
    ''' Dim without New leaves Tipo at 0, which names no TiposHoraFeliz member, and Precio at 0.
    ''' Only the constructor gives SinHoraFeliz and 1.
    ''' </summary>
    Public Structure InfoHoraFeliz

        Dim Tipo As ModTiposTpv.TiposHoraFeliz
        Dim Precio As Integer


        ''' <summary>
        ''' Visual Basic structures cannot declare a parameterless Sub New, so kk is ignored and
        ''' serves only to select this constructor.
        ''' </summary>
        Public Sub New(kk As Boolean)
            Tipo = ModTiposTpv.TiposHoraFeliz.SinHoraFeliz
            Precio = 1
        End Sub
    End Structure
    ''' <summary>
    ''' SinHoraFeliz is 1, so a zero Tipo matches no member.
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)>
    Public Enum TiposHoraFeliz As Short
        SinHoraFeliz = 1  '0
        Precio = 2 'Lo pone -1
        DosPorUno = 3 'Lo pone el numero de unidades
    End Enum
    ''' <summary>
    ''' Implicit order matters little here since every value is explicit: Nueva 0, Modificacion 1,
    ''' Anulacion 2.
    ''' </summary>
    Public Enum enumTipoOperacion As Integer
        Nueva = 0
        Modificacion = 1
        Anulacion = 2
    End Enum

    Public Structure OfertaPrecioDto
        Dim Precio As Decimal
        Dim Descuento As Decimal
    End Structure
    ''' <summary>
    ''' Every numeric field, PluRegalo and DepartamentoRegalo included, is Decimal.
    ''' </summary>
    Public Structure OfertaRegalo
        Dim CadaXUds As Decimal
        Dim UdsRegalo As Decimal
        Dim PluRegalo As Decimal
        Dim DepartamentoRegalo As Decimal
        Dim DescripRegalo As String
    End Structure
    Public Structure OfertaSegundasUnidades
        Dim PrimerasXUds As Decimal
        Dim TipoPrecioPrimeras As Decimal
        Dim PrecioPrimeras As Decimal
        Dim SiguientesXUds As Decimal
        Dim PrecioSiguientes As Decimal
    End Structure
    Public Structure OfertaConjunto
        Dim CadaXUds As Decimal
        Dim Precio As Decimal
    End Structure
    ''' <summary>
    ''' Four tiers, each with a unit range, a price and a discount. The structure enforces no
    ''' ordering or overlap between tiers, so callers must keep Desde and Hasta consistent.
    ''' </summary>
    Public Structure OfertaPrecioCantidad
        Dim DesdeXUds_1 As Decimal
        Dim HastaXUds_1 As Decimal
        Dim PrecioXUds_1 As Decimal
        Dim DtoXUds_1 As Decimal

        Dim DesdeXUds_2 As Decimal
        Dim HastaXUds_2 As Decimal
        Dim PrecioXUds_2 As Decimal
        Dim DtoXUds_2 As Decimal

        Dim DesdeXUds_3 As Decimal
        Dim HastaXUds_3 As Decimal
        Dim PrecioXUds_3 As Decimal
        Dim DtoXUds_3 As Decimal

        Dim DesdeXUds_4 As Decimal
        Dim HastaXUds_4 As Decimal
        Dim PrecioXUds_4 As Decimal
        Dim DtoXUds_4 As Decimal
    End Structure
    ''' <summary>
    ''' TiposOfertaTDA member names match the payload fields below, one for each offer kind. A fresh
    ''' value has Tipo SinOferta (0) and every payload zeroed.
    ''' </summary>
    Public Structure OfertaTda
        Dim Plu As Decimal
        Dim Tipo As ModTiposTpv.TiposOfertaTDA
        Dim PrecioDto As ModTiposTpv.OfertaPrecioDto
        Dim Regalo As ModTiposTpv.OfertaRegalo
        Dim SegundasUds As ModTiposTpv.OfertaSegundasUnidades
        Dim Conjunto As ModTiposTpv.OfertaConjunto
        Dim PrecioCantidad As ModTiposTpv.OfertaPrecioCantidad
        Dim TextoOfertaEnDescripcion As String
    End Structure
    <System.ComponentModel.DefaultValue(0)>
    Public Enum TiposOfertaTDA As Integer
        SinOferta = 0
        PrecioDto = 1
        Regalo = 2
        SegundasUds = 3
        Conjunto = 4
        PrecioCantidad = 5
    End Enum

    ''' <summary>
    ''' DepartamentosPosibles is a reference. A fresh structure holds Nothing there, and copying the
    ''' structure shares one list between both copies.
    ''' </summary>
    Public Structure OfertaDepSD
        Dim LineaOferta As Decimal
        Dim UnidadesOferta As Decimal
        Dim UnidadesVendidas As Decimal
        Dim DepartamentoCod As Decimal
        Dim DepartamentoDesc As String
        Dim DepartamentosPosibles As List(Of Decimal)
        Dim TipoPrecio As Integer
        Dim DescripcionOferta As String
        Dim ArticuloOferta As String
    End Structure

    ''' <summary>
    ''' SinOferta is 1, so a zero value names no member.
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)>
    Public Enum TiposOfertaSD As Integer
        SinOferta = 1
        Precio = 2
        Descuento = 3
        Articulo = 4
    End Enum

    ''' <summary>
    ''' TyC and PLU describe the item. Each of the three dimensions has a name, a number and a
    ''' description, and a dimension counts as present only when its number is above zero.
    ''' </summary>
    Public Structure TallaColorCopa
        Dim TyC As Boolean
        Dim PLU As Decimal
        Dim NombreD1 As String
        Dim NumD1 As Decimal
        Dim DescripcionD1 As String

        Dim NombreD2 As String
        Dim NumD2 As Decimal
        Dim DescripcionD2 As String

        Dim NombreD3 As String
        Dim NumD3 As Decimal
        Dim DescripcionD3 As String

        ''' <summary>
        ''' Appends "Name: Description | " for each dimension whose number is positive, then trims
        ''' the last separator. For example, with NumD1 = 2, NumD2 = 0 and NumD3 = 5, the result is
        ''' "NombreD1: DescripcionD1 | NombreD3: DescripcionD3". With none positive, it returns an
        ''' empty string.
        ''' </summary>
        Public Function CadenaTyCConsultaPrecioStock() As String
            Dim sb As New System.Text.StringBuilder

            ' A Nothing name or description formats as empty text, so the segment still ends with
            ' the separator.
            If Me.NumD1 > 0 Then sb.AppendFormat("{0}: {1} | ", Me.NombreD1, Me.DescripcionD1)
            If Me.NumD2 > 0 Then sb.AppendFormat("{0}: {1} | ", Me.NombreD2, Me.DescripcionD2)
            If Me.NumD3 > 0 Then sb.AppendFormat("{0}: {1} | ", Me.NombreD3, Me.DescripcionD3)

            ' Every non-empty builder ends with the three-character " | ", so removing three
            ' characters drops exactly that separator and never cuts into text.
            If sb.Length > 0 Then sb.Remove(sb.Length - 3, 3)

            Return sb.ToString
        End Function

    End Structure
    Public Enum QueHacerConDtogeneral As Integer
        'VALOR DE CampoAuxiliar2 de Clientes
        Normal = 0 'Bloqueo
        NoAplicarDtoCliente = 1 'Proteger
        PreguntarSiSumarDtos = 2 'PreguntarAjustable
    End Enum
    ''' <summary>
    ''' Vacio is -1, so the zero default is Cerrar. An unassigned value therefore means closing
    ''' normally, not "empty".
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)>
    Public Enum TiposImpresionDocumentos As Short
        Vacio = -1
        Cerrar = 0
        CerrarSinImprimir = 1
        Saldo = 2 'Deja los documentos a la espera de cobro y sin imprimir 
        ReimprimirSaldo = 3 'Deja los documentos a la espera de cobro pero reimpresos
        CerrarDesdeInicio = 4
        Albaran = 5
        TicketRegalo = 6
        FacturaDeAlbaran = 7
        Factura = 8
    End Enum
    ''' <summary>
    ''' SinEspecificar is 1 and zero is unnamed. Values run explicitly up to PagoExternoConfirmado
    ''' 30.
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)>
    Public Enum TiposFPEspeciales As Short
        SinEspecificar = 1
        TraspasoHotel = 2 'Maximo 1
        TarjetaPrepago = 3 'Maximo 1
        ValeEmitido = 4 'Vale pagado con un importe determinado
        ValeRecibido = 5 'Vale cobrado para su contabilizacion
        PagoConPuntos = 6 'puesto expresamente para un cliente
        TraspasoTerminal = 7 'Caso del traspaso a otro terminal
        PasarelaDePago = 8 'Para indicar que el pago de dicha forma de pago ha ido a través de la pasarela de pago
        ChequeRegalo = 9
        ChequeRegaloEmitido = 10 'Impresión del cheque regalo al cobrarlo
        easyGOband = 11
        EfectivoAuxiliar = 12
        PasarelaDePagoWeb = 13
        PasarelaDePagoEnAndroid = 14
        ObraVel = 15
        ' Kinds the sales screens (CapaDatosProcesos) check for.
        PagoDiferido = 16
        TarjetaManual = 17
        TarjetaExterna = 18
        Easypay = 19
        Ecashd = 20
        Dkv = 21
        TerminalEci = 22
        Pago_Financiado = 23
        Pago_TarjetaCorteIngles = 24
        EntregaCuenta = 25
        Propina = 26
        Tarjeta_ConCtaRelacionada = 27
        AplazarCobroDeudaTarjetas = 28
        PagoExterno = 29 'Pago tomado por un proveedor externo, pendiente de confirmar
        PagoExternoConfirmado = 30
    End Enum
    <System.ComponentModel.DefaultValue(0)>
    Public Enum TiposPeticionCambio As Short
        Desactivada = 0
        Activada = 1
        Obligatoria = 2
    End Enum
    ''' <summary>
    ''' Only the first two members are explicit: Menu is 1, and FastFood 2 through Pack 7 follow
    ''' implicitly.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)>
    Public Enum TiposDesgloseComandas As Short
        SinDesglose = 0
        Menu = 1
        FastFood
        Suplementos
        Comentarios
        Tratamiento
        LotesNSerie
        Pack
    End Enum
    ''' <summary>
    ''' Barra is 0 and the rest count up implicitly. So PresupuestosTPV is 11, Domicilio 12,
    ''' Intermedia 19, Normal 20 and GestionNecesidades 24. Adding or moving any member renumbers
    ''' every member after it.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)>
    Public Enum TiposComanda As Integer
        Barra = 0
        Mesa
        Comanda
        Rectificativa
        Albaran
        Roturas
        PedidosCentral
        PreciosTemporales
        PedidoAlmacen
        Encargos
        Jalsavelnda
        PresupuestosTPV
        ' Kinds the sales screens (CapaDatosProcesos) tell apart from the ones above.
        Domicilio
        Recoger
        Servir
        nuecmApoyodeComandas
        PreComanda
        LineaTicketEsporadico
        Interna
        Intermedia
        ' Kinds of kitchen sending (CapaDatosProcesos's ServicioImpresionCocina).
        Normal
        Venta
        AnularArticulosComanda
        CambioMenu
        GestionNecesidades
    End Enum
    ''' <summary>
    ''' Implicit values: SinBono 0, Bono 1, Elemento 2.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)>
    Public Enum TiposBono As Integer
        SinBono = 0
        Bono
        Elemento
    End Enum
End Class
