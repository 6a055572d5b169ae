Option Strict On
Option Explicit On

''' <summary>
''' Storage contract for signing results, numbering, cloud validation and terminal configuration. It
''' is disposable, so callers release it with Using or Dispose.
''' </summary>
Public Interface IControlFiscalBaseDatos
    Inherits IDisposable

    Function DescartarBaseDatos() As String
    'funciones sobre la base de datos

    Sub CheckPoint()
    Property SerieMaxLength As Integer
    Property NumeroMaxLength As Integer
    ReadOnly Property ErrorInicializacion() As String

    Function IniciarTransaccion() As IControlFiscalBaseDatosTransaccion

#Region "UltimaNumeracion"
    Function UltimaNumeracionGet(Serie As String) As IUltimaNumeracionEntity
    ''' <summary>
    ''' The Set methods return a Boolean. Callers must check it, because the signature gives no
    ''' other way to surface a failed write.
    ''' </summary>
    Function UltimaNumeracionSet(Entidad As IUltimaNumeracionEntity) As Boolean
#End Region

#Region "UltimaValidacionCloud"
    Function UltimaValidacionCloudGet(Serie As String) As IUltimaValidacionCloudEntity
    Function UltimaValidacionCloudSet(Entidad As IUltimaValidacionCloudEntity) As Boolean
#End Region

#Region "ResultadoFirma"

    ''' <summary>
    ''' Devuelve el ultimo resultado asociado a una serie y numero
    ''' </summary>
    Function ResultadoFirmaGet(Serie As String, Numero As String) As IResultadoFirmaEntity

    ''' <summary>
    ''' Inserta un registro en resultado de firma asociado a una serie y numero
    ''' </summary>
    Function ResultadoFirmaSet(Entidad As IResultadoFirmaEntity) As Boolean

    ''' <summary>
    ''' Obtiene una lista de RESULTADOSFIRMA en base a una serie determinada. Las fechas se usan para filtrar por cierta fecha de un documento.
    ''' </summary>
    Function ResultadoFirmaGetLista(Serie As String, FechaIni As Date, FechaFin As Date) As IEnumerable(Of IResultadoFirmaEntity)
    ''' <summary>
    ''' A call with only Serie and the two dates binds to the overload above, because VB prefers a
    ''' candidate that needs no ParamArray expansion. This one is reached only when states or an
    ''' explicit array are passed.
    ''' </summary>
    Function ResultadoFirmaGetLista(Serie As String, FechaIni As Date, FechaFin As Date, ParamArray EstadoFacturaWeb() As EnumeracionesFiscales.TipoEstadoFactura) As IEnumerable(Of IResultadoFirmaEntity)

    ''' <summary>
    ''' When no states are given, EstadoFacturaWeb arrives as an empty array, not Nothing.
    ''' </summary>
    Function ResultadoFirmaGetLista(NIF As String, ParamArray EstadoFacturaWeb() As EnumeracionesFiscales.TipoEstadoFactura) As IEnumerable(Of IResultadoFirmaEntity)
    ''' <summary>
    ''' Obtiene una lista de RESULTADOSFIRMA en base a una serie determinada. Las fechas se usan para filtrar por cierta fecha de un documento.
    ''' </summary>
    Function ResultadoFirmaGetLista(SerieInicial As String, SerieFinal As String, FechaIni As Date, FechaFin As Date) As IEnumerable(Of IResultadoFirmaEntity)


    Function ResultadoFirmaGetListaProceso(NIF As String, MaxItems As Integer, sColumnasID As String, ParamArray EstadoFacturaWeb() As EnumeracionesFiscales.TipoEstadoFactura) As IEnumerable(Of IResultadoFirmaEntity)


#End Region

#Region "SERIES"

    ''' <summary>
    ''' Obtiene la lista de series de facturas.
    ''' </summary>
    Function SeriesGetLista() As List(Of String)

#End Region

#Region "ConfigUsuario"
    ''' <summary>
    ''' ConfigUsuarioGet and ConfigUsuarioSet default Terminal to 0. Optional values are compiled
    ''' into the calling code, so changing that default has no effect until callers are rebuilt.
    ''' </summary>
    Function ConfigUsuarioGetListaPorTerminal() As List(Of IConfigUsuarioEntity)
    ''' <summary>
    ''' Obtiene el registro de configuración de un terminal.
    ''' </summary>
    Function ConfigUsuarioGet(Optional Terminal As Integer = 0) As IConfigUsuarioEntity

    ''' <summary>
    ''' actualiza la infor del terminal X en la estructura de base de datos </summary>
    Function ConfigUsuarioSet(Entidad As IConfigUsuarioEntity, Optional Terminal As Integer = 0) As Boolean

    ''' <summary>
    ''' Elimina información de configuración del terminal y el seriacion.
    ''' </summary>
    Function ConfigUsuarioDelete(Entidad As IConfigUsuarioEntity) As Boolean
#End Region

    Function ValidarAntesDeGrabar(ListaConfig As List(Of IConfigUsuarioEntity)) As (MensajeValidacion As String, sErrorValidacionExceptionInfo As String)

    ''' <summary>
    ''' Devuelve el documnento fiscal y exception para imporación de documentos.
    ''' </summary>
    Function ObtenerDocumentoFiscalNativo(ResultadoFirma As IResultadoFirma) As (IDocumentoFiscalNativo, Object)

    ''' <summary>
    ''' Devuelve el nuemro de erroores asocuados en el periodo de aplicacion. 
    ''' </summary>
    Function NumeroErroresEntreFechas(FechaIni As Date, FechaFin As Date) As Integer

End Interface

''' <summary>
''' The lock is represented only by the returned object. Callers keep it while they need the lock
''' and dispose it to release, normally in a Using block.
''' </summary>
Public Interface IControlFiscalBloqueoFactory
    Function GetBloqueoPorCadena(sCadenaBloqueo As String, msTimeout As Integer, msIdle As Integer) As IDisposable
End Interface

''' <summary>
''' Commit and Rollback report their outcome as a Boolean, so the result must be checked. The
''' transaction is disposable and should be disposed after either call.
''' </summary>
Public Interface IControlFiscalBaseDatosTransaccion
    Inherits IDisposable

    Function Commit() As Boolean
    Function Rollback() As Boolean

End Interface

''' <summary>
''' Explicit numbers keep each status value fixed even if members are reordered or new ones are
''' inserted.
''' </summary>
Public Enum EntityStatus
    Created = 0
    WithErrors = 1
    Loaded = 2
    Saved = 3
End Enum


''' <summary>
''' EntityID is typed Object. Boxed values compared with Is are compared by reference, so compare
''' IDs with Equals.
''' </summary>
Public Interface IEntity
    Function EntityID() As Object
    Function Status() As EntityStatus
    Function ErrorMessage() As String
    Sub SetError(sErrorMessage As String)
    Sub SetStatus(Status As EntityStatus)
End Interface

#Region "ConfigUsuario"
Public Interface IConfigUsuario


    Property Terminal() As Integer
    Property NIF() As String
    Property TipoPresentador() As EnumeracionesFiscales.TipoPresentador
    Property Razon() As String
    Property Apellido1() As String
    Property Apellido2() As String
    Property RegimenIVA() As EnumeracionesFiscales.TipoRegimenIVA
    Property RegimenIVA2() As EnumeracionesFiscales.TipoRegimenIVA
    Property RegimenIVA3() As EnumeracionesFiscales.TipoRegimenIVA
    Property SeriesAdicionales() As String
    Property Plataforma() As EnumeracionesFiscales.PlataformaFiscalID
    Property TipoCertificado() As EnumeracionesFiscales.TipoCertificado
    Property ID_Certificado() As String
    Property ListaConfigIVA() As List(Of InfoConfiguracionIVA)
    Property NumSerieDispositivo() As String
    Property ListaConfigTERMINAL() As List(Of InfoConfiguracionTERMINAL)

    Property LROE_Modo() As EnumeracionesFiscales.ModoLROE
    Property LROE_FechaInicial() As Date

    Property NOT_CriterioCobrosYPagos() As Boolean
    Property IngresoAComputarIRPFDiferenteBaseImpoIVA() As Boolean
    Property Epigrafe() As String
    Property DesgloseEpigrafes() As List(Of InfoConfiguracionEPIGRAFES)
End Interface
#End Region
