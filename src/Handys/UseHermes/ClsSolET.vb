Imports GALVONIA.WelraNor.Hermes
Imports GALVONIA.WelraNor.Hermes.Forms
Imports GALVONIA.WelraNor.Hermes.Data

Namespace UseHermes
Partial Public Class ClsSolET
    Inherits PeripheralDevice

    Protected mLog As CapaUtil.ILog

    Private mDispositivo As IHermesDevice
    Private mDispositivoSOL As ISol
    Private InfoDispositivo As Perifericos.IdenticadorDispositivo
    Private mBluetooth As GALVONIA.WelraNor.Hermes.Bluetooth.IBluetooth
    Private mImpresora As BeltPrinterWriter
    ''' <summary>
    ''' Starts False, so the belt printer counts as unavailable until something sets this flag.
    ''' </summary>
    Private mImpresoraDisponible As Boolean = False


    ''' <summary>
    ''' Last resource checksum and data sent to the device, kept so they can be compared with
    ''' Checksum_Resource and Checksum_Data.
    ''' </summary>
    Private mResourceChecksumTransmitido As String
    Private mResourceDataTransmitido As String
    Public LogSNR As LogBuffer

    Public Inicializado As Boolean
    Public ListaRecorsets As List(Of ClsSolRecordSet)
    Public Checksum_Resource, Checksum_Data As String

    'Cuando se transmiten los waiters por primera vez, nos llegan los checksum de los anteriores. 
    'En tal caso se descargan todos los archivos sueltos, y hay que volver a transmitir los recurso y data 
    Public Checksum_FicherosAntiguos As Dictionary(Of Integer, String)

    ''' <summary>
    ''' Current checksums of loose files, keyed like Checksum_FicherosAntiguos so the two can be
    ''' compared key by key.
    ''' </summary>
    Public Checksum_FicherosActivos As Dictionary(Of Integer, String)

    ''' <summary>
    ''' Recursos que había al transmitir la primera vez.
    ''' </summary>
    ''' <remarks></remarks>
    Public Checksum_RecursosAntiguos As String


    ''' <summary>
    ''' Recursos actuales. Puede diferir de Checksum_RecursosAntiguos
    ''' </summary>
    ''' <remarks></remarks>
    Public Checksum_RecursosActivos As String

    ''' <summary>
    ''' Separate flags for loose files and for resources, so each can be resent without the other.
    ''' </summary>
    Public TransmitFicheros, TransmitRecursos As Boolean

    ' Si es "mayor que cero", se reinicia el sistema. El motivo del reinicio se lleva aquí:
    Public TransmitFicherosSueltos As Integer

    Private mHayCajonAutomatico As Boolean

    Public EstadoEnergia As PowerState

    ''' <summary>
    ''' Values start at 1, so an unassigned EstadoEnergia (zero) matches no named state.
    ''' </summary>
    Enum PowerState
        Apagado = 1
        Encendido = 2
        Hibernado = 3
    End Enum


    ''' <summary>
    ''' Vigilancia para que no se llame simultaneamente a la inicializacion del cajón en el POS. Obligamos a hacer secuencial esta inicializacion
    ''' </summary>
    Private Shared objSyncInicilaizacion As Object

    Public TpvArrancado As Boolean
    Public GrupoInfo As CapaDatos.DsParametrosHandyTPV.GruposTrabajoRow
    Private GrupoCodObligatorio As Int16
    Public GrupoObligatorio As Boolean
    Public CodEmpleadoObligatorio As Decimal
    Public EmpleadoSeleccionadoPowerOn As Boolean

    Public LineaSeleccionada As CapaDatos.DsComandas.Comandas_LineasRow
    Public DocumentoCerrado As Boolean
    Public TextoLibreAutomatico As String
    Public ImporteEditorSuplemento As Decimal


    ' Estructuras comunes para todos momentos de la Handy:

    Public RS_Departamentos As ClsSolRecordSet
    ''' <summary>
    ''' One record set per key, so a lookup for a missing key throws.
    ''' </summary>
    Public RS_SubDepartamentos As Dictionary(Of Decimal, ClsSolRecordSet)

    ' ARTICULOS DE LA LISTA DEL MENU. Las cantidades sugeridas se han cargado en el campo MatrizSugerencias. Recuerdo que 
    ' la tabla de PeticionUnidadCombinaciones solo tiene los combinados, y contiene los de todas las unidades del combinado.
    Public RS_Articulos As Dictionary(Of Decimal, ClsSolRecordSet)
    Public RS_FormasPago As ClsSolRecordSet

    Public RS_ComentariosPorPerfil As Dictionary(Of Decimal, ClsSolRecordSet)

    ' Comentarios por perfil, pero respecto al grupo al que pertenece
    Public RS_ComentariosPorPerfilGrupo As Dictionary(Of String, ClsSolRecordSet)

    Public RS_Menus As Dictionary(Of Decimal, ClsSolRecordSet)

    '' Listas Sugeridas, Combinadas y No Combinadas
    Public Matriz_Sugerencias As Dictionary(Of Decimal, CapaDatos.DsParametrosHandyTPV.ListaConUnidadesDataTable)

    '' Recorset con los articulos que entran en cada perfil de suplemento (cada perfil representa un tipo)
    Public MatrizRS_ArticulosPerfilSuplementos As Dictionary(Of Integer, ClsSolRecordSet)

    ' controlar el tipo de combinado y las unidades/profundidad
    Public InfoCombinado As ClsInfoCombinado
    ''' <summary>
    ''' Tracks the combined product in progress: how many level-two units to create, and which
    ''' department to return to.
    ''' </summary>
    Public Class ClsInfoCombinado
        Public Unidades As Decimal '' Guarda el número de unidades de nivel dos que se van a crear con el siguiente producto combinado
        Private mDeptoCombinado As Decimal
        Public DeptoRetorno As Decimal

        ''' <summary>
        ''' The setter also overwrites DeptoRetorno with the same value. Assign DeptoRetorno after
        ''' this property if it must differ.
        ''' </summary>
        Public Property CodDepartamentoCombinado() As Decimal
            Get
                Return mDeptoCombinado
            End Get
            Set(ByVal value As Decimal)
                mDeptoCombinado = value
                DeptoRetorno = value
            End Set
        End Property

    End Class

    Private mRS_ID As Integer

    Private mdtclientes As CapaUtil.DsDisenyoCondiciones.CodDescDataTable

    Protected Overrides Function DameIdentificadorDispositivo() As Perifericos.IdenticadorDispositivo
        Return InfoDispositivo
    End Function

    Protected Overrides Sub PararDispositivo()
        Inicializado = False
        EstadoEnergia = PowerState.Apagado
    End Sub

    Protected Overrides Sub LiberarRecursosEDT()
        mImpresora = Nothing
        mImpresoraDisponible = False
        ListaRecorsets = Nothing
        RS_Departamentos = Nothing
        RS_SubDepartamentos = Nothing
        RS_Articulos = Nothing
        RS_FormasPago = Nothing
        RS_ComentariosPorPerfil = Nothing
        RS_ComentariosPorPerfilGrupo = Nothing
        RS_Menus = Nothing
        Matriz_Sugerencias = Nothing
        MatrizRS_ArticulosPerfilSuplementos = Nothing
    End Sub
End Class
End Namespace
