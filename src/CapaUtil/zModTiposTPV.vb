''' <summary>
''' Types describing point-of-sale keypad keys and how they look. EstructuraTecla is one key: page,
''' row and column, size, primary, alternate and special functions, a keyboard shortcut with
''' modifiers, colour, texts and flags, and AsignaTexto fills its two text lines from a
''' bar-separated string. FuncionesTecla gives each key function a numeric code: control keys and
''' printable characters low, navigation at 501 to 512, Ayuda and Salir at 598 and 599, and TPV
''' actions from 1000. The smaller enums and structures cover key style, shape, press state,
''' information labels, special utilities, border look and position.
''' </summary>
Public Module zModTiposTPV
    ''' <summary>
    ''' Being a Structure, assigning it copies every field, so calling AsignaTexto on a copy leaves
    ''' the original unchanged.
    ''' </summary>
    Public Structure EstructuraTecla
        Public Pagina As Integer
        Public Fila As Integer
        Public Columna As Integer
        Public TamanyoW As Integer
        Public TamanyoH As Integer
        ''' <summary>
        ''' Funcion and FuncionAlt use ModTiposTpv.FuncionesTpv, and FuncionEspecial uses
        ''' ModTiposTpv.UtilidadesEspecialesTpv, not the FuncionesTecla and
        ''' UtilidadesEspecialesTecla enums declared below.
        ''' </summary>
        Public Funcion As ModTiposTpv.FuncionesTpv
        Public FuncionAlt As ModTiposTpv.FuncionesTpv
        Public FuncionEspecial As ModTiposTpv.UtilidadesEspecialesTpv
        Public Color As System.Drawing.Color
        Public KeyCode As Keys
        Public KeyAlt As Boolean
        Public KeyControl As Boolean
        Public KeyShift As Boolean
        Public Texto As String
        Public Texto2 As String
        Public TextoAlt As String
        Public TipoElemento As zModTiposTPV.ElementosBotonera
        Public Intermitente As Boolean
        Public Disabled As Boolean
        Public codTeclaProgramada As Decimal
        ''' <summary>
        ''' Takes the first two non-empty pieces: "A||B|C" gives Texto "A" and Texto2 "B", dropping
        ''' "C"; Nothing or "" clears both.
        ''' </summary>
        Public Sub AsignaTexto(Multilinea As String)
            If Multilinea Is Nothing OrElse Multilinea = "" Then
                Texto = "" : Texto2 = "" : Exit Sub
            End If
            ' RemoveEmptyEntries drops empty pieces, so a leading or doubled bar never yields a
            ' blank first line.
            Dim arrCad As String() = Multilinea.Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)
            ' If every piece is empty, as with "|", the array has upper bound -1: Texto keeps its
            ' previous value while Texto2 is cleared.
            If arrCad.GetUpperBound(0) >= 0 Then Texto = arrCad(0)
            If arrCad.GetUpperBound(0) >= 1 Then Texto2 = arrCad(1) Else Texto2 = ""
        End Sub
    End Structure
    Public Enum ElementosBotonera As Short
        Tecla
        TeclaVacia
    End Enum
    ''' <summary>
    ''' Stored as Short, so every code must fit in -32768 to 32767; DefaultValue(0) corresponds to
    ''' Vacia.
    ''' </summary>
    <ComponentModel.DefaultValue(0)> Public Enum FuncionesTecla As Short
        Vacia = 0
#Region "TPV"
        ''' <summary>
        ''' TPV actions run without gaps from 1000 to 1116, then jump to 1999, 2000 and 2001.
        ''' </summary>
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
        TpvInicializarImpresoras = 1062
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
        TpvZerosixPanelControl = 1116
        TpvUtilidadesEspeciales = 1999
        TpvTeclaProgramada = 2000
        TpvUtilidadExternaEsperando = 2001
#End Region 'TPV
        ''' <summary>
        ''' BloqMays has no value of its own, so it follows Enter as 14; Shift is 12, between BS and
        ''' Enter.
        ''' </summary>
        BS = 8
        Shift = 12
        Enter = 13
        BloqMays
        ''' <summary>
        ''' Values auto-increment from here; TeclaEspacio (32) through TeclaZMay (90) equal the
        ''' ASCII code of the named character, e.g. Tecla0 is 48 and TeclaAMay 65.
        ''' </summary>
        Tecla00 = 31
        TeclaEspacio
        TeclaExclamacionCerrar
        TeclaComillas
        TeclaAlmohadilla
        TeclaDolar
        TeclaPorcentaje
        TeclaAmpersand
        TeclaApostrofe
        TeclaParentesisAbrir
        TeclaParentesisCerrar
        TeclaAsterisco
        TeclaMas
        TeclaComa
        TeclaGuion
        TeclaPunto
        TeclaBarra
        Tecla0
        Tecla1
        Tecla2
        Tecla3
        Tecla4
        Tecla5
        Tecla6
        Tecla7
        Tecla8
        Tecla9
        TeclaDosPuntos
        TeclaPuntoComa
        TeclaMenorQue
        TeclaIgual
        TeclaMayorQue
        TeclaInterroganteCerrar
        TeclaArroba
        TeclaAMay
        TeclaBMay
        TeclaCMay
        TeclaDMay
        TeclaEMay
        TeclaFMay
        TeclaGMay
        TeclaHMay
        TeclaIMay
        TeclaJMay
        TeclaKMay
        TeclaLMay
        TeclaMMay
        TeclaNMay
        TeclaOMay
        TeclaPMay
        TeclaQMay
        TeclaRMay
        TeclaSMay
        TeclaTMay
        TeclaUMay
        TeclaVMay
        TeclaWMay
        TeclaXMay
        TeclaYMay
        TeclaZMay
        ''' <summary>
        ''' Explicit values resume: backslash 92, underscore 95 and lower-case letters 97 to 122,
        ''' also matching ASCII.
        ''' </summary>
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
        ''' <summary>
        ''' These four letters take 128 to 131, which are not their Unicode code points.
        ''' </summary>
        TeclaCTrencadaMay = 128
        TeclaCTrencadaMin = 129
        TeclaEnyeMay = 130
        TeclaEnyeMin = 131
        ''' <summary>
        ''' Navigation: 501 to 508 page horizontally and vertically (start, previous, next, end),
        ''' and 509 to 512 move the cursor.
        ''' </summary>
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
        Ayuda = 598
        Salir = 599
    End Enum
    ''' <summary>
    ''' Texto 0, Grafico 1, Ambos 2; NaranjaMS equals Texto, so converting 0 to a name may give
    ''' either.
    ''' </summary>
    <ComponentModel.DefaultValue(0)> Public Enum EstilosTecla As Short
        Texto
        Grafico
        Ambos
        NaranjaMS = Texto ' the kitchen display's (Cocina) name; drawn as text
    End Enum
    ''' <summary>
    ''' Cuadrada 0, Redonda 1; StandarBinibu shares 0 with Cuadrada.
    ''' </summary>
    <ComponentModel.DefaultValue(0)> Public Enum FormasTecla As Short
        Cuadrada
        Redonda
        StandarBinibu = Cuadrada ' the kitchen display's (Cocina) name
    End Enum
    ''' <summary>
    ''' A default-initialised value is Normal (0).
    ''' </summary>
    <ComponentModel.DefaultValue(0)> Public Enum EstadosPulsacion As Short
        Normal
        Pulsado
    End Enum
    ''' <summary>
    ''' Vacio = 0 through Error = 24; Error is bracketed because it is a Visual Basic keyword.
    ''' </summary>
    <ComponentModel.DefaultValue(0)> Public Enum TiposLabelInformacion As Short
        Vacio
        Terminal
        Fecha
        Turno
        Hora
        FechaHora
        ImprimirTicket
        ImprimirCocina
        TipoPrecio
        Empleado
        EmpleadoNombre
        Salon
        SalonModo
        Cliente
        ClienteNombre
        Cubiertos
        HoraFeliz
        UltimoDocumento
        UltimoTicketBarra
        UltimoTicketMesa
        UltimaFacturaMesa
        UltimoAlbaran
        UltimaFacturaRectificativa
        UltimaFacturaAlbaran
        [Error]
    End Enum
    <ComponentModel.DefaultValue(0)> Public Enum UtilidadesEspecialesTecla As Short
        Ninguna
        ''' <summary>
        ''' DevoluIVA refers forward to Garnotra, so both equal 1. Code comparing values cannot tell
        ''' them apart, and converting 1 to a name may give either one. No member has the value 2.
        ''' </summary>
        DevoluIVA = Garnotra 'La unifico ya que son la misma con distinto nombre
        Garnotra = 1
        TarjetaClassicCliente = 3
        TarjetaClassicVip = 4
    End Enum
    ''' <summary>
    ''' BorderStyle is the Windows Forms enum; no range is enforced on RadioCurvatura or Tamanyo
    ''' here.
    ''' </summary>
    Public Structure AparienciaBorde
        Public EstiloBorde As BorderStyle
        Public RadioCurvatura As Integer
        Public Tamanyo As Integer
        Public Color As Color
    End Structure
    ''' <summary>
    ''' A default-initialised value has Top 0 and Left 0.
    ''' </summary>
    Public Structure Posicion
        Public Top As Integer
        Public Left As Integer
    End Structure
End Module
