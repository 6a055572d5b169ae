Imports CapaUtil
Imports BrabeRo

''' <summary>
''' Process-wide settings. Every member is Shared, so all threads see a single copy, and nothing
''' here locks access to it.
''' </summary>
Public Class AppConfiguration

#Region " Declaraciones "

    ''' <summary>
    ''' Like every Shared field, these flags start at False before any assignment, and one value
    ''' serves the whole process. All the Private ones in this class can only be read or written
    ''' from inside AppConfiguration or its nested IOComuConfig.
    ''' </summary>
    Private Shared _flag1 As Boolean
    Private Shared _flag2 As Boolean
    Private Shared _flag3 As Boolean
    Private Shared _flag4 As Boolean
    Private Shared _flag5 As Boolean
    Private Shared _flag6 As Boolean
    Private Shared _flag7 As Boolean
    Private Shared _flag8 As Boolean
    Private Shared _flag9 As Boolean
    Private Shared _flag10 As Boolean
    Private Shared _flag11 As Boolean
    Private Shared _flag12 As Boolean
    Private Shared _flag13 As Boolean
    Private Shared _flag14 As Boolean
    Private Shared _flag15 As Boolean
    Private Shared _flag16 As Boolean
    Private Shared _flag17 As Boolean
    Private Shared _flag18 As Boolean
    Private Shared _flag19 As Boolean
    Private Shared _flag20 As Boolean
    Private Shared _flag21 As Boolean
    Private Shared _flag22 As Boolean
    Private Shared _flag23 As Boolean
    Private Shared _flag24 As Boolean
    Private Shared _flag25 As Boolean
    Private Shared _flag26 As Boolean
    Private Shared _flag27 As Boolean
    Private Shared _flag28 As Boolean
    Private Shared _flag29 As Boolean
    Private Shared _flag30 As Boolean
    Private Shared _flag31 As Boolean
    Private Shared _flag32 As Boolean
    Private Shared _flag33 As Boolean
    Private Shared _flag34 As Boolean
    Private Shared _flag35 As Boolean
    Private Shared _flag36 As Boolean
    Private Shared _flag37 As Boolean
    Private Shared _flag38 As Boolean
    Private Shared _flag39 As Boolean
    Private Shared _flag40 As Boolean
    Private Shared _flag41 As Boolean
    Private Shared _flag42 As Boolean
    Private Shared _flag43 As Boolean
    Private Shared _flag44 As Boolean
    Private Shared _flag45 As Boolean
    Private Shared _flag46 As Boolean
    Private Shared _flag47 As Boolean
    Private Shared _flag48 As Boolean
    Private Shared _flag49 As Boolean
    Private Shared _flag50 As Boolean
    Private Shared _flag51 As Boolean
    Private Shared _flag52 As Boolean
    Private Shared _flag53 As Boolean
    Private Shared _flag54 As Boolean
    ''' <summary>
    ''' These are public Shared Integer fields, so they start at 0 and any caller can overwrite
    ''' them. PublicationIntervalSeconds is independent of
    ''' IOComuConfig.IntervaloPublicacionVentasMinutos, which is computed in minutes from
    ''' Configuration. Setting one never changes the other.
    ''' </summary>
    Public Shared ConfigValue As Integer
    Public Shared PublicationIntervalSeconds As Integer
    Public Shared RetryCount As Integer
    ''' <summary>
    ''' This is a separate constant from SecondaryTimeoutSeconds, although both are 75. Changing one
    ''' leaves the other as it is.
    ''' </summary>
    Public Const DefaultTimeoutSeconds As Integer = 75
    ''' <summary>
    ''' A Const is copied into each caller's compiled code. Changing MaxRetries or the constants
    ''' below therefore only reaches another assembly after that assembly is rebuilt. RetryCount is
    ''' a separate field that starts at 0 and is not tied to this value.
    ''' </summary>
    Public Const MaxRetries As Integer = 3
    ''' <summary>
    ''' MinPasswordLength and MaxLoginAttempts are distinct constants that both equal 6. Editing one
    ''' leaves the other at 6.
    ''' </summary>
    Public Const MinPasswordLength As Integer = 6
    Public Const MaxLoginAttempts As Integer = 6
    Public Const SecondaryTimeoutSeconds As Integer = 75
    ''' <summary>
    ''' The Configuration property creates this field on first read, so code inside the class should
    ''' go through that property rather than read the field, which may still be Nothing.
    ''' </summary>
    Private Shared _configuration As IOComuConfig
    ''' <summary>
    ''' Although the name starts with an underscore, this field is Public and writable from
    ''' anywhere. It is Nothing until some caller assigns it.
    ''' </summary>
    Public Shared _dataStore As DataStore
    ''' <summary>
    ''' The c after each literal makes it a Char rather than a one-letter String. The three suffix
    ''' characters are all different from one another.
    ''' </summary>
    Public Const TerminalCodeSuffix As Char = "Y"c
    Public Const AgentCodeSuffix As Char = "Z"c
    Public Const SubTerminalCodeSuffix As Char = "T"c
    ''' <summary>
    ''' This field is public and Shared and holds Nothing until it is assigned. Any member call on
    ''' it before then throws NullReferenceException.
    ''' </summary>
    Public Shared _ticketService As SubscriptionSync
    ''' <summary>
    ''' This holds only a file name with no folder part, so any code that opens it has to supply the
    ''' directory.
    ''' </summary>
    Private Const DemoConfigFileName As String = "CustomerAnFoodDemo.cfg"
    ''' <summary>
    ''' Both bounds are seven-digit numbers. From 9000000 to 9999999 there are 1,000,000 values,
    ''' counting both ends.
    ''' </summary>
    Private Const CodeRangeStart As Integer = 9000000
    ''' <summary>
    ''' Adding 1 to CodeRangeEnd gives 10000000, which has eight digits. A code that must stay seven
    ''' digits long therefore cannot go past this bound. Both bounds fit easily in an Integer.
    ''' </summary>
    Private Const CodeRangeEnd As Integer = 9999999
    ''' <summary>
    ''' These String fields start as Nothing, not as an empty string. In VB, comparing one with an
    ''' empty string using = gives True, but calling a method such as Trim on it throws
    ''' NullReferenceException.
    ''' </summary>
    Private Shared _text1 As String
    Private Shared _text2 As String
    Private Shared _text3 As String
    Private Shared _text4 As String
    Private Shared _text5 As String
    Private Shared _text6 As String
    Private Shared _text7 As String
    Private Shared _text8 As String
    Private Shared _text9 As String
    Private Shared _text10 As String
    ''' <summary>
    ''' These Integer fields start at 0 until they are assigned.
    ''' </summary>
    Private Shared _number1 As Integer
    Private Shared _number2 As Integer
    ''' <summary>
    ''' DateTime is a value type, so these fields start at DateTime.MinValue rather than Nothing. A
    ''' test for an unset date has to compare against MinValue.
    ''' </summary>
    Private Shared _date1 As DateTime
    Private Shared _text11 As String
    Private Shared _number3 As Integer
    Private Shared _number4 As Integer
    Private Shared _text12 As String
    Private Shared _date2 As DateTime
    Private Shared _date3 As DateTime
    Private Shared _flag55 As Boolean
    Private Shared _flag56 As Boolean
    Private Shared _flag57 As Boolean
    Private Shared _text13 As String
    ''' <summary>
    ''' These are public Shared flags that start at False. Any caller can change them, and nothing
    ''' here synchronises those changes.
    ''' </summary>
    Public Shared OptionFlag1 As Boolean
    Public Shared OptionFlag2 As Boolean
    ''' <summary>
    ''' The array stays Nothing until it is assigned. If it is passed to String.Split while still
    ''' Nothing, Split divides on white space instead of on specific characters.
    ''' </summary>
    Private Shared _separators As Char()

    ' Esta configuración se usa tanto para el cliente como para el servidor
    <Serializable()>
    Public Class IOComuConfig
        ''' <summary>
        ''' Because the class is Serializable, these private fields, together with
        ''' _TipoSincronizacion, are what binary serialization stores. The Es* checks and the
        ''' publication interval are recomputed from them on each read.
        ''' </summary>
        Private mNombreMaquina As String
        ''' <summary>
        ''' This field defaults to 0, so IntervaloRecepcionMinutos reads 0 until its setter runs.
        ''' </summary>
        Private mIntervaloRecepcion As Integer


        ''' <summary>
        ''' Unlike NombreMaquinaAgenteSincronizacion, this property never substitutes the central
        ''' agent's name. It returns Nothing until the setter of that other property has stored a
        ''' value.
        ''' </summary>
        Public ReadOnly Property NombreMaquinaAgenteRemoto As String
            Get
                Return mNombreMaquina
            End Get
        End Property
        ''' <summary>
        ''' The getter and setter are asymmetric. Under AgenteTerminal the getter ignores the stored
        ''' name and returns the central agent's machine name. The setter still writes
        ''' mNombreMaquina, which NombreMaquinaAgenteRemoto always returns.
        ''' </summary>
        Public Property NombreMaquinaAgenteSincronizacion As String
            Get
                ' The role check runs on each read, so the value returned follows the current role
                ' and the current general parameters rather than anything cached when the name was
                ' set.
                If EsSincroAgenteTerminal Then
                    Return AppState.GeneralParams.Sincronizacion_NombreMaquinaAgente
                Else
                    Return mNombreMaquina
                End If
            End Get
            Set(ByVal value As String)
                ' The setter writes the field under every role, including AgenteTerminal, whose
                ' getter does not return it.
                mNombreMaquina = value
            End Set
        End Property


        ''' <summary>
        ''' There is no range check, so 0 or a negative value is stored as given.
        ''' </summary>
        Public Property IntervaloRecepcionMinutos() As Integer
            Get
                Return mIntervaloRecepcion
            End Get
            Set(ByVal value As Integer)
                mIntervaloRecepcion = value
            End Set
        End Property

        ' En la central la publicación y la recepción es más continua
        Public ReadOnly Property IntervaloPublicacionVentasMinutos As Integer
            Get
                ' The central agent always publishes every minute. Other roles reuse the reception
                ' interval, so a reception interval of 15 gives 15.
                If EsSincroAgenteCentral Then Return 1
                ' Before IntervaloRecepcionMinutos is set, this returns 0 for every role except
                ' the central agent, which still gets 1.
                Return IntervaloRecepcionMinutos
            End Get
        End Property

        ''' <summary>
        ''' There is no setter; the value comes only from the private field.
        ''' </summary>
        Public ReadOnly Property TipoSincronizacion() As SyncConfig.enumTipoSincronizacion
            Get
                Return _TipoSincronizacion
            End Get
        End Property
        ''' <summary>
        ''' Nothing in this class assigns this field. A new instance therefore holds the enum's zero
        ''' value, and a deserialized one holds whatever binary deserialization restored.
        ''' </summary>
        Private _TipoSincronizacion As SyncConfig.enumTipoSincronizacion


        ''' <summary>
        ''' The four Es* checks compare one field against different members, so at most one is True.
        ''' All four are False for any other value.
        ''' </summary>
        Public ReadOnly Property EsSincroAgenteCentral As Boolean
            Get
                ' This check and the three below read through the TipoSincronizacion property
                ' rather than the field, so a change to that getter changes all four results.
                Return TipoSincronizacion = SyncConfig.enumTipoSincronizacion.CentralSincronizacion
            End Get
        End Property

        Public ReadOnly Property EsSincroTerminal As Boolean
            Get
                Return TipoSincronizacion = SyncConfig.enumTipoSincronizacion.TerminalSincronizacion
            End Get
        End Property

        Public ReadOnly Property EsSincroAgenteTerminal As Boolean
            Get
                Return TipoSincronizacion = SyncConfig.enumTipoSincronizacion.AgenteTerminalSincronizacion
            End Get
        End Property

        Public ReadOnly Property EsSincroSubTerminal As Boolean
            Get
                Return TipoSincronizacion = SyncConfig.enumTipoSincronizacion.SubTerminalSincronizacion
            End Get
        End Property
        Public ReadOnly Property ExisteFicheroConfiguracion As Boolean
            Get
                ' File.Exists returns False rather than throwing for a Nothing, invalid or
                ' unreadable path. It checks the disk on every call.
                Return IO.File.Exists(rutaFichero)
            End Get
        End Property

        ''' <summary>
        ''' The path is built by string concatenation with a backslash, so it is Windows-style. Each
        ''' read calls zClsAplicacion.Rutas again rather than caching the result.
        ''' </summary>
        Private ReadOnly Property rutaFichero As String
            Get
                ' The synchronisation agent's configuration file sits in the application's data
                ' folder.
                Return zClsAplicacion.Rutas.DatosAplicacion & "\AgenteSincro.CFG"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The synchronization settings of this installation (none set: no synchronization role).
    ''' </summary>
    Public Shared ReadOnly Property Configuration As IOComuConfig
        Get
            ' The instance is created on the first read. Without a lock, two threads reading at
            ' the same moment can each build one, and the later assignment is the one that
            ' remains. The new instance has no machine name, an interval of 0 and no role set.
            If _configuration Is Nothing Then _configuration = New IOComuConfig()
            Return _configuration
        End Get
    End Property

#End Region

#Region " Licencia de la instalación "
    ' The edition, sector, modules and options below come with the installation's licence, which
    ' no file of this program holds or reads. Without a licence every one of these checks answers
    ' False, and the demo limits (EsDemo) stay in force.
    Public Shared Function AbonarPorRegalo() As Boolean
        ' Each check is a function returning a literal, so a call reads no state and no database,
        ' and callers always take their False branch.
        Return False
    End Function

    Public Shared Function AddReturnsToSales() As Boolean
        Return False
    End Function

    Public Shared Function Administrador() As Boolean
        Return False
    End Function

    Public Shared Function AllowZeroPayment() As Boolean
        Return False
    End Function

    Public Shared Function ArqueoConTarjeta() As Boolean
        Return False
    End Function

    Public Shared Function ArqueoDetallado() As Boolean
        Return False
    End Function

    Public Shared Function CajasExternas() As Boolean
        Return False
    End Function

    Public Shared Function ClasificarProductoServicio() As Boolean
        Return False
    End Function

    Public Shared Function ClienteRemesas() As Boolean
        Return False
    End Function

    Public Shared Function ComprobarEsSDO() As Boolean
        Return False
    End Function

    Public Shared Function DocumentTypesEnabled() As Boolean
        Return False
    End Function

    Public Shared Function EmployeePromotionsEnabled() As Boolean
        Return False
    End Function

    Public Shared Function EsAcuerdoRetail() As Boolean
        Return False
    End Function

    Public Shared Function EsGestion() As Boolean
        Return False
    End Function

    Public Shared Function EsModoBonos() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' EsModoBonosMixto and EsModoBonos are both False, so code that requires either of them, or
    ''' both, sees neither mode.
    ''' </summary>
    Public Shared Function EsModoBonosMixto() As Boolean
        Return False
    End Function

    Public Shared Function EsModoCafeteria() As Boolean
        Return False
    End Function

    Public Shared Function EsModoDetallado() As Boolean
        Return False
    End Function

    Public Shared Function EsModoRestaurante() As Boolean
        Return False
    End Function

    Public Shared Function EsTipoImportacion() As Boolean
        Return False
    End Function

    Public Shared Function EsTipoMatriz() As Boolean
        Return False
    End Function

    Public Shared Function EsTiendaJalterix() As Boolean
        Return False
    End Function

    Public Shared Function FacturacionActiva() As Boolean
        Return False
    End Function

    Public Shared Function GestionCentralActivo() As Boolean
        Return False
    End Function

    Public Shared Function Glovo() As Boolean
        Return False
    End Function

    Public Shared Function HasHomeDelivery() As Boolean
        Return False
    End Function

    Public Shared Function HasTpv() As Boolean
        Return False
    End Function

    Public Shared Function HayControlEntradas() As Boolean
        Return False
    End Function

    Public Shared Function IsAccumulatedPackageEnabled() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' IsBasicEdition, IsManagementEdition and IsOneEdition all return False. Code that picks an
    ''' edition by testing them in turn therefore reaches its final fallback branch.
    ''' </summary>
    Public Shared Function IsBasicEdition() As Boolean
        Return False
    End Function

    Public Shared Function IsCatDatabase() As Boolean
        Return False
    End Function

    Public Shared Function IsCustomerRecordsEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsDeliveryModuleEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsFleetModuleEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsFullManagementEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsHomeDeliveryActive() As Boolean
        Return False
    End Function

    Public Shared Function IsInvoiceIxverentionEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsLastMinutePackageEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsLeisureModuleEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsManagedPackageEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsManagementEdition() As Boolean
        Return False
    End Function

    Public Shared Function IsManagementEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsManagementMode() As Boolean
        Return False
    End Function

    Public Shared Function IsMobileManagementEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsNightClubEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsOneEdition() As Boolean
        Return False
    End Function

    Public Shared Function IsOrdersModuleEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsPackageFeatureEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsPublicRelationsEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsReplenishmentMode() As Boolean
        Return False
    End Function

    Public Shared Function IsScaleModuleEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsSdoOffersEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsSpaEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsStandardPackageEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsStoreDatabase() As Boolean
        Return False
    End Function

    Public Shared Function IsSupplementByProductOnly() As Boolean
        Return False
    End Function

    Public Shared Function IsSushiModuleEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsSyleNexEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsTpvEnabled() As Boolean
        Return False
    End Function

    Public Shared Function IsUnknownDatabase() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' This returns False, which agrees with its two parts: IsUnknownDatabase is False and
    ''' IsCatDatabase is False, and False Or False gives False.
    ''' </summary>
    Public Shared Function IsUnknownOrCatDatabase() As Boolean
        Return False
    End Function

    Public Shared Function IsVoucherModuleEnabled() As Boolean
        Return False
    End Function

    Public Shared Function MotorPOSMenu_Activo() As Boolean
        Return False
    End Function

    Public Shared Function OfertasPorLinea() As Boolean
        Return False
    End Function

    Public Shared Function OtroFormatoPago() As Boolean
        Return False
    End Function

    Public Shared Function PropinaEnCobro() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' PropinaEnCobro and PropinaEnTicket are both False, so neither of them turns on a tip.
    ''' </summary>
    Public Shared Function PropinaEnTicket() As Boolean
        Return False
    End Function

    Public Shared Function ReturnPromptEnabled() As Boolean
        Return False
    End Function

    Public Shared Function ReturnPromptRequired() As Boolean
        Return False
    End Function

    Public Shared Function SectorHosteleria() As Boolean
        Return False
    End Function

    Public Shared Function SectorPeluqueria() As Boolean
        Return False
    End Function

    Public Shared Function TieneFacturacion() As Boolean
        Return False
    End Function

    Public Shared Function TpvHostelero() As Boolean
        Return False
    End Function

    Public Shared Function UsaCamposClienteAlias() As Boolean
        Return False
    End Function

    Public Shared Function UsaCamposClientePoblacion() As Boolean
        Return False
    End Function

    Public Shared Function UsaMesas() As Boolean
        Return False
    End Function

    Public Shared Function UsaPerfilComentarios() As Boolean
        Return False
    End Function

    Public Shared Function UsarConfiguracionRemota() As Boolean
        Return False
    End Function

    Public Shared Function UsarMediosCobroAlternativos() As Boolean
        Return False
    End Function

    Public Shared Function UseStandardReportFormat() As Boolean
        Return False
    End Function

    Public Shared Function UsesCustomerAlias() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The licence's modules by their id (GetIsModuleEnabledCommand).
    ''' </summary>
    Public Shared Function ModuloEkon() As Boolean
        Return False
    End Function

    Public Shared Function ModuloReservas() As Boolean
        Return False
    End Function

    Public Shared Function ModuloAlmacen() As Boolean
        Return False
    End Function

    Public Shared Function ModuloNominas() As Boolean
        Return False
    End Function

    Public Shared Function ModuloSAT() As Boolean
        Return False
    End Function

    Public Shared Function ModuloCartas() As Boolean
        Return False
    End Function

    Public Shared Function ModuloCitas() As Boolean
        Return False
    End Function

    Public Shared Function ModuloAvisos() As Boolean
        Return False
    End Function

    Public Shared Function ModuloContabilidad() As Boolean
        Return False
    End Function

    Public Shared Function ModuloInventario() As Boolean
        Return False
    End Function

    Public Shared Function ModuloEleGestion() As Boolean
        Return False
    End Function

    Public Shared Function ModuloAgentes() As Boolean
        Return False
    End Function

    Public Shared Function ModuloProveedores() As Boolean
        Return False
    End Function

    Public Shared Function ModuloParcelas() As Boolean
        Return False
    End Function

    Public Shared Function ModuloCentros() As Boolean
        Return False
    End Function

    Public Shared Function ModuloEleProduccion() As Boolean
        Return False
    End Function

    Public Shared Function ModuloTelefoniaCrm() As Boolean
        Return False
    End Function

    Public Shared Function ModuloPresupuestos() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Each module check answers on its own. A screen that needs both ModuloAlbaranesCliente and
    ''' ModuloFacturasCliente also sees False, because both of them return False.
    ''' </summary>
    Public Shared Function ModuloAlbaranesCliente() As Boolean
        Return False
    End Function

    Public Shared Function ModuloFacturasCliente() As Boolean
        Return False
    End Function

    Public Shared Function ModuloContratos() As Boolean
        Return False
    End Function

    Public Shared Function ModuloAlertasMensajes() As Boolean
        Return False
    End Function

    Public Shared Function ModuloIAestadisticas() As Boolean
        Return False
    End Function

    Public Shared Function ModuloCajas() As Boolean
        Return False
    End Function

    Public Shared Function ModuloMantenimientoInmuebles() As Boolean
        Return False
    End Function

    Public Shared Function ModuloOT() As Boolean
        Return False
    End Function

    Public Shared Function ModuloNFC() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The modules of the services ServiceStarter starts (web link sockets, online shop, REST API and
    ''' its auxiliary and free editions, Customer and Food) and the read-only settings option.
    ''' </summary>
    Public Shared Function SocketServicesEnabled() As Boolean
        Return False
    End Function

    Public Shared Function OnlineShopEnabled() As Boolean
        Return False
    End Function

    Public Shared Function RestApiEnabled() As Boolean
        Return False
    End Function

    Public Shared Function RestApiAuxEnabled() As Boolean
        Return False
    End Function

    Public Shared Function RestApiFreeEnabled() As Boolean
        Return False
    End Function

    Public Shared Function CustomerAndFoodEnabled() As Boolean
        Return False
    End Function

    Public Shared Function SettingsReadOnly() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Like the checks above it, this returns a constant False.
    ''' </summary>
    Public Shared Function ably() As Boolean
        Return False
    End Function

    Public Shared Function abnk() As Boolean
        Return False
    End Function

    Public Shared Function abnl() As Boolean
        Return False
    End Function

    Public Shared Function abnm() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Edition check of the shop-offer return control (OrderEntry refuses returning an article
    ''' with an active shop offer while it holds); no licence enables it here.
    ''' </summary>
    Public Shared Function abno() As Boolean
        Return False
    End Function

    Public Shared Function abnz() As Boolean
        Return False
    End Function

    Public Shared Function aboa() As Boolean
        Return False
    End Function

    Public Shared Function abod() As Boolean
        Return False
    End Function

    Public Shared Function aboe() As Boolean
        Return False
    End Function

    Public Shared Function abpl() As Boolean
        Return False
    End Function

    Public Shared Function abrs() As Boolean
        Return False
    End Function

    Public Shared Function abru() As Boolean
        Return False
    End Function

    Public Shared Function absg() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The demo limits (capped card, tables and supplements on handhelds) apply while no licence
    ''' is installed, which is always here.
    ''' </summary>
    Public Shared Function absc() As Boolean
        ' This is the only check in the region that returns True, so any branch that depends on it
        ' runs on every call.
        Return True
    End Function
#End Region

#Region " Datos de la instalación "
    ''' <summary>
    ''' Some scale is configured (Config_Balanzas holds a row).
    ''' </summary>
    Public Shared Function HayConfigBalanzas() As Boolean
        ' Each call runs a count query against the database. One row gives 1 > 0, which is True,
        ' and an empty table gives False.
        Return NumeroDeRegistros("Config_Balanzas") > 0
    End Function

    ''' <summary>
    ''' Some room (salón) is defined.
    ''' </summary>
    Public Shared Function UsaSalones() As Boolean
        ' Like HayConfigBalanzas, this queries the database again on every call. The result is not
        ' kept between calls.
        Return NumeroDeRegistros("Salones") > 0
    End Function

    ''' <summary>
    ''' The installation has a single terminal.
    ''' </summary>
    Public Shared Function IsSingleTerminalInstallation() As Boolean
        ' The comparison needs exactly one row. For example, 0 terminals gives False and 2
        ' terminals gives False, so an installation with no terminals is not counted as
        ' single-terminal.
        Return NumeroDeRegistros("Terminales") = 1
    End Function

    ''' <summary>
    ''' The help file of the application: its name with the .chm extension.
    ''' </summary>
    Public Shared Function GetHelpFilePath() As String
        ' The .chm extension is appended directly to CadenaAplicacion. Whether the result includes
        ' a folder depends entirely on what CadenaAplicacion returns.
        Return zClsAplicacion.CadenaAplicacion() & ".chm"
    End Function

    Private Shared Function NumeroDeRegistros(ByVal Tabla As String) As Integer
        ' The Using block disposes the adapter both when the Return inside it completes and when
        ' UtilEscalar throws.
        Using Adaptador As New zTableAdapter
            ' UtilEscalar receives the table name and three empty strings. CInt turns a Nothing
            ' result into 0, but a DBNull.Value result raises InvalidCastException.
            Return CInt(Adaptador.UtilEscalar(zTableAdapter.TaCmdUtil.NumRegistros, Tabla, "", "", ""))
        End Using
    End Function
#End Region

End Class
