''' <summary>
''' Holds the shared enumerations for web sales, maintenance, hardware, credit, sorting and
''' scheduled-task types, with helper functions that turn their numeric values into short labels or
''' codes. The Nombre functions take a plain Integer and map it with Select Case, returning an empty
''' string for any value they do not list. Each matching Count function returns the highest value
''' its Nombre function names, so 0 to Count spans every labelled value. The Dame functions pair
''' enum members with descriptions through an iterator and find one by comparing the member's
''' numeric value written as text.
''' </summary>
<Serializable()>
Public Module EnumeracionesVentaWeb

    ''' <summary>
    ''' Numbered 0 to 3 to match the labels in ModuloParaNombre, with Nadie as the zero value.
    ''' </summary>
    Public Enum ModuloPara
        Nadie = 0
        ProgramasNet = 1
        Mobile = 2
        Lite = 3
    End Enum

    ''' <summary>
    ''' Starts at 1, so no member has the default value 0; all seven members get a label in
    ''' DameDescripcionesMtoVentaWeb.
    ''' </summary>
    Public Enum TipoMtoVentaWeb
        MtoMaster = 1
        MtoRed = 2
        MtoHotelMaster = 3
        MtoHotelRed = 4
        MtoCash = 5
        MtoMasterRed = 6
        MtoMobileRed = 7
    End Enum

    ''' <summary>
    ''' Shares 0 to 2 and 4 with TipoVentaWeb, but 3 here is WhinHandy and Mantenimientos is 5, so a
    ''' value cast between the two enums changes meaning at 3 and 5.
    ''' </summary>
    Public Enum TipoVentaAlbaGes
        Master = 0
        Esclavo = 1
        Modulos = 2
        WhinHandy = 3
        Mobile = 4
        Mantenimientos = 5
    End Enum

    ''' <summary>
    ''' TipoVentaWebNombre labels only 0 to 4; Hardware and every later member come back from it as
    ''' an empty string.
    ''' </summary>
    Public Enum TipoVentaWeb
        Master = 0
        Esclavo = 1
        Modulos = 2
        Mantenimientos = 3
        Mobile = 4
        NoUsar = 5 ' ya no existe, se ha renombrado el elemento en el catálogo
        Hardware = 6
        ProgramasONE = 7
        KitManagerONE = 8
        SubscripcionesONE = 9
        Ampliacion = 10 ' extension of an existing register, billed with its version
        Actualizacion = 11 ' update of an existing register

    End Enum
    ''' <summary>
    ''' Placeholders 0 to 6 keep ProgramasONE, KitManagerONE and SubscripcionONE at 7, 8 and 9, the
    ''' same numbers as in TipoVentaWeb, while 10 and 11 mean renewals here instead of Ampliacion
    ''' and Actualizacion.
    ''' </summary>
    Public Enum TipoVentaWeb_ONE
        NoUsar1 = 0
        NoUsar2 = 1
        NoUsar3 = 2
        NoUsar4 = 3
        NoUsar5 = 4
        NoUsar6 = 5
        NoUsar7 = 6
        ProgramasONE = 7
        KitManagerONE = 8
        SubscripcionONE = 9   ' son las subscripciones anuales que derivan del KIT MANAGER ONE
        RenovacionKitManagerONE = 10
        RenovacionConnectorONE = 11

    End Enum

    ''' <summary>
    ''' Values 0 to 2, 4 and 6 match TipoVentaWeb; 3 and 5 remain only so that existing numbers keep
    ''' their meaning.
    ''' </summary>
    Public Enum TipoVentaWebSubscripciones
        Master = 0
        Esclavo = 1
        Modulos = 2
        ' mantenimientos se han renombrado, pero siguen usándose
        NoUsar = 3 ' corresponde a Mantenimientos -renombrado-
        Mobile = 4
        NoUsarDos = 5 ' antes era CashDispositivo - se mantiene por compatibilidad con la base de datos
        Hardware = 6
    End Enum

    ''' <summary>
    ''' TipoCreditoNombre gives the payment label shown for each member.
    ''' </summary>
    Public Enum TipoCredito
        Desactivado = 0 'no se utiliza el crédito
        AlContado = 1
        CreditoFactura = 2
        CreditoFinalMes = 3
    End Enum

    Public Enum OperacionCarrito
        FacturarSiNoError = 1
        FacturarEstricto = 2
    End Enum

    Public Enum GestionRMA
        Nada = 0
        ConCambioHardware = 1
        ConReparacion = 2
        ErrorEnSolicitud = 3
        FaltaDeStock = 4
    End Enum

    Public Enum TipoHardwareVentaWeb
        Tpv = 1
        Impresora = 2
        Cajon = 3
        Pda = 4
        PcPanel = 5
    End Enum

    Public Enum TipoDeProgramacion
        ProgramasWeb = 1
        FacturacionSubscripciones = 2
        FacturacionRegistros = 3
        FacturacionMantenimientoModulosRenovables = 4
        SubscripcionesWeb = 5
        ProductosCombinadosWeb = 6
        ProgramasONE = 7
        SubscripcionesONE = 8
        RenovacionSubscripcionesONE = 9
    End Enum

    Public Enum TipoContratoSubscripcionWeb
        SinContrato = 0
        Mensual = 1
        Anual = 2
    End Enum

    Public Enum EnumFiltroSiNo
        Todos = -1
        No = 0
        Si = 1
    End Enum


    Public Enum EnumCampoOrdenacion_ProductosCombinados
        NumeroContrato = 0
        RegistroSubscripcion = 1
        FechaCreacion = 2
        FechaEnvioMaterial = 3
        NombreDistribuidor = 4
        Observaciones_NombreLocal = 5
    End Enum

    Public Enum EnumCampoOrdenacion_ProductosCombinadosArticulos
        TipoProducto = 0
        Modelo = 1
        DescripcionProducto = 2
        ArticuloDesactivado = 3
    End Enum

    Public Enum EnumCampoOrdenacion_ProductosCombinadosRMAs
        NumeroRMA = 0
        NumeroRMA_Mayorista = 1
        FechaSolicitud = 2
        FechaCompletado = 3
        NombreDistribuidor = 4
        NumeroContrato = 5
    End Enum


    Public Enum OrderTypeProductosCombinados
        ASC = 0
        DESC = 1
    End Enum

    Public Enum OrderTypeListaDocumentos
        ASC = 0
        DESC = 1
    End Enum

    Public Enum EnumCampoOrdenacion_ListaDocumentos
        NumeroDocumento = 0
        Fecha = 1
    End Enum


    ''' <summary>
    ''' Starts at 1; DameDescripcionesKitManagerONE_Web holds the label for every member.
    ''' </summary>
    Public Enum TipoKitManagerONE_Web
        KitManager = 1
        KitManagerNF = 2
        KitManagerUpdate = 3
        KitManagerHandy = 4
    End Enum

    ''' <summary>
    ''' Works on a raw Integer rather than the enum; for example 1 returns "Prog.NET", while 4 or -1
    ''' fall to the empty string.
    ''' </summary>
    Public Function ModuloParaNombre(ByVal Tipo As Integer) As String
        Select Case Tipo
            Case 0
                Return "Nadie"
            Case 1
                Return "Prog.NET"
            Case 2
                Return "Mobile"
            Case 3
                Return "Lite"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Stops at 4 (Mobile), so 6 (Hardware) or 10 (Ampliacion) returns an empty string.
    ''' </summary>
    Public Function TipoVentaWebNombre(ByVal Tipo As Integer) As String
        Select Case Tipo
            Case 0
                Return "Master"
            Case 1
                Return "Esclavo"
            Case 2
                Return "Módulos"
            Case 3
                Return "Manten."
            Case 4
                Return "Mobile"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Both retired values, 3 and 5, share the same "NO Usar" label, so the label alone cannot tell
    ''' them apart.
    ''' </summary>
    Public Function TipoVentaWebSubscripcionesNombre(ByVal Tipo As Integer) As String
        Select Case Tipo
            Case 0
                Return "Master"
            Case 1
                Return "Esclavo"
            Case 2
                Return "Módulos"
            Case 3
                Return "NO Usar"
            Case 4
                Return "Mobile"
            Case 5
                Return "NO Usar"
            Case 6
                Return "Hardware"
            Case Else
                Return ""
        End Select
    End Function


    ''' <summary>
    ''' Follows the TipoVentaAlbaGes numbering, not TipoVentaWeb, so 3 gives "WinHandy" and 5 gives
    ''' "Manten.".
    ''' </summary>
    Public Function TipoVentaAlbaranesGestionYMantenimientos(ByVal Tipo As Integer) As String
        Select Case Tipo
            Case 0
                Return "Master"
            Case 1
                Return "Esclavo"
            Case 2
                Return "Módulos"
            Case 3
                Return "WinHandy"
            Case 4
                Return "Mobile"
            Case 5
                Return "Manten."
            Case Else
                Return ""
        End Select
    End Function


    ''' <summary>
    ''' Only 7 and 8 have real labels; 0 to 6 are placeholders and 9 or above returns an empty
    ''' string.
    ''' </summary>
    Public Function TipoVentaWebProgramasONENombre(ByVal Tipo As Integer) As String
        Select Case Tipo
            Case 0
                Return "NO Usar"
            Case 1
                Return "NO Usar"
            Case 2
                Return "NO Usar"
            Case 3
                Return "NO Usar"
            Case 4
                Return "NO Usar"
            Case 5
                Return "NO Usar"
            Case 6
                Return "NO Usar"
            Case 7
                Return "Prog.ONE"
            Case 8
                Return "KitM.ONE"

            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Only 9 has a real label; 10 and 11 return an empty string here and are named by
    ''' TipoVentaWebRenovacionesONENombre.
    ''' </summary>
    Public Function TipoVentaWebSubscripcionesONENombre(ByVal Tipo As Integer) As String
        Select Case Tipo
            Case 0
                Return "NO Usar"
            Case 1
                Return "NO Usar"
            Case 2
                Return "NO Usar"
            Case 3
                Return "NO Usar"
            Case 4
                Return "NO Usar"
            Case 5
                Return "NO Usar"
            Case 6
                Return "NO Usar"
            Case 7
                Return "No Usar"
            Case 8
                Return "NO Usar"
            Case 9
                Return "Subs.ONE"

            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Extends the subscription list with the renewal values: 10 gives "Re.Kit" and 11 gives
    ''' "Re.Conec".
    ''' </summary>
    Public Function TipoVentaWebRenovacionesONENombre(ByVal Tipo As Integer) As String
        Select Case Tipo
            Case 0
                Return "NO Usar"
            Case 1
                Return "NO Usar"
            Case 2
                Return "NO Usar"
            Case 3
                Return "NO Usar"
            Case 4
                Return "NO Usar"
            Case 5
                Return "NO Usar"
            Case 6
                Return "NO Usar"
            Case 7
                Return "No Usar"
            Case 8
                Return "NO Usar"
            Case 9
                Return "Subs.ONE"
            Case 10
                Return "Re.Kit"
            Case 11
                Return "Re.Conec"

            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Each Count function returns the highest value its Nombre function handles, not the number of
    ''' members; here 3 is Lite, so 0 to 3 covers four labels.
    ''' </summary>
    Public Function ModuloParaCount() As Integer
        Return 3 '   <--- poner el último de la enumeración
    End Function
    ''' <summary>
    ''' Returns 4 to match TipoVentaWebNombre, even though TipoVentaWeb itself goes up to 11.
    ''' </summary>
    Public Function TipoVentaWebCount() As Integer
        Return 4 '   <--- poner el último de la enumeración
    End Function
    Public Function TipoVentaWebSubscipcionesCount() As Integer
        Return 6 '   <--- poner el último de la enumeración
    End Function
    Public Function TipoVentaAlbaGesCount() As Integer
        Return 5 '   <--- poner el último de la enumeración
    End Function
    Public Function TipoVentaWebProgramasONECount() As Integer
        Return 8 '   <--- poner el último de la enumeración
    End Function
    Public Function TipoVentaWebSubscripcionesONECount() As Integer
        Return 9 '   <--- poner el último de la enumeración
    End Function
    Public Function TipoVentaWebRenovacionesONECount() As Integer
        Return 11 '   <--- poner el último de la enumeración
    End Function

    ''' <summary>
    ''' Takes the enum rather than an Integer; Desactivado and any value outside the enum both give
    ''' an empty string.
    ''' </summary>
    Public Function TipoCreditoNombre(ByVal Tipo As TipoCredito) As String
        Select Case Tipo
            Case TipoCredito.Desactivado
                Return ""
            Case TipoCredito.AlContado
                Return "Pago con tarjeta"
            Case TipoCredito.CreditoFactura
                Return "Recibo bancario"
            Case TipoCredito.CreditoFinalMes
                Return "Crédito cliente"
            Case Else
                Return ""
        End Select
    End Function


    ''' <summary>
    ''' Tipo must be the member's number written plainly: "2" matches KitManagerNF and returns "KIT
    ''' MANAGER NF", while "02" or "KitManagerNF" match nothing and give an empty string.
    ''' </summary>
    Public Function DameDescripcionKitManagerONE_WEB(Tipo As String) As String
        For Each t In DameDescripcionesKitManagerONE_Web()
            If CInt(t.Item1).ToString = Tipo Then

                Return t.Item2
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Each call runs the iterator again from the start, yielding the pairs in this order; the
    ''' lookup returns on the first match.
    ''' </summary>
    Public Iterator Function DameDescripcionesKitManagerONE_Web() As IEnumerable(Of (TipoKitManagerONE_Web, String))
        Yield (TipoKitManagerONE_Web.KitManager, "KIT MANAGER")
        Yield (TipoKitManagerONE_Web.KitManagerNF, "KIT MANAGER NF")
        Yield (TipoKitManagerONE_Web.KitManagerUpdate, "KIT MANAGER UPDATE")
        Yield (TipoKitManagerONE_Web.KitManagerHandy, "KIT MANAGER HANDY")
    End Function

    ''' <summary>
    ''' Uses the same text comparison as the kit lookup; for example "5" returns "MTO. CASH", and
    ''' "0" returns an empty string because no member is 0.
    ''' </summary>
    Public Function DameDescripcionMtoVentaWeb(Tipo As String) As String
        For Each t In DameDescripcionesMtoVentaWeb()
            If CInt(t.Item1).ToString = Tipo Then

                Return t.Item2
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Lists all seven maintenance types in numeric order.
    ''' </summary>
    Public Iterator Function DameDescripcionesMtoVentaWeb() As IEnumerable(Of (TipoMtoVentaWeb, String))
        Yield (TipoMtoVentaWeb.MtoMaster, "MTO. MASTER")
        Yield (TipoMtoVentaWeb.MtoRed, "MTO. RED")
        Yield (TipoMtoVentaWeb.MtoHotelMaster, "MTO. MASTER HOTEL")
        Yield (TipoMtoVentaWeb.MtoHotelRed, "MTO. RED HOTEL")
        Yield (TipoMtoVentaWeb.MtoCash, "MTO. CASH")
        Yield (TipoMtoVentaWeb.MtoMasterRed, "MTO. MASTER EN RED")
        Yield (TipoMtoVentaWeb.MtoMobileRed, "MTO. MOBILE")
    End Function

    ''' <summary>
    ''' For example "5" returns "PC PANEL (Monitor de Cocina)"; anything outside "1" to "5" returns
    ''' an empty string.
    ''' </summary>
    Public Function DameDescripcionHardwareVentaWeb(Tipo As String) As String
        For Each t In DameDescripcionesHardwareVentaWeb()
            If CInt(t.Item1).ToString = Tipo Then

                Return t.Item2
            End If
        Next

        Return ""
    End Function

    Public Iterator Function DameDescripcionesHardwareVentaWeb() As IEnumerable(Of (TipoHardwareVentaWeb, String))
        Yield (TipoHardwareVentaWeb.Tpv, "TPVS")
        Yield (TipoHardwareVentaWeb.Impresora, "IMPRESORAS")
        Yield (TipoHardwareVentaWeb.Cajon, "CAJONES")
        Yield (TipoHardwareVentaWeb.Pda, "PDAS")
        Yield (TipoHardwareVentaWeb.PcPanel, "PC PANEL (Monitor de Cocina)")
    End Function

    ''' <summary>
    ''' Función para pasar de TipoDeProgramacion (enum usado en línea de comandos)
    ''' al Codigo interno usado por RenverelContratos
    ''' </summary>
    ''' <param name="Tipo"></param>
    ''' <returns></returns>
    Public Function TipoDeProgramacionCodigoString(ByVal Tipo As TipoDeProgramacion) As String
        ' Each member maps to its own numeric value as text, e.g. SubscripcionesONE (8) gives "8";
        ' a value cast in from outside the enum, such as 0, gives an empty string.
        Select Case Tipo
            Case TipoDeProgramacion.ProgramasWeb
                Return "1"
            Case TipoDeProgramacion.FacturacionSubscripciones
                Return "2"
            Case TipoDeProgramacion.FacturacionRegistros
                Return "3"
            Case TipoDeProgramacion.FacturacionMantenimientoModulosRenovables
                Return "4"
            Case TipoDeProgramacion.SubscripcionesWeb
                Return "5"
            Case TipoDeProgramacion.ProductosCombinadosWeb
                Return "6"

            Case TipoDeProgramacion.ProgramasONE
                Return "7"
            Case TipoDeProgramacion.SubscripcionesONE
                Return "8"
            Case TipoDeProgramacion.RenovacionSubscripcionesONE
                Return "9"

            Case Else
                Return ""
        End Select
    End Function

End Module
