Imports System.IO
Imports CapaUtil.ModTiposTpv

' The rest of the handheld client: the order engine it works on, the state (command handler) its
' commands go to, what it awaits after a function of the engine, and its work group's settings.
Partial Public Class TicketPrinter

    Private _pendingFunction As FuncionesTpv
    Private _tableLabel As String = ""

    ''' <summary>
    ''' A handheld of the work group (Nothing: none) working on the terminal's order engine.
    ''' </summary>
    Public Sub New(ByVal Tpv As CapaDatosProcesos.OrderEntry, ByVal GrupoTrabajo As CapaDatos.DsParametrosHandyTPV.GruposTrabajoRow)
        _TPV = Tpv
        _workGroup = GrupoTrabajo
        _deviceId = New Perifericos.IdenticadorDispositivo()
        _unitLists = New Dictionary(Of Decimal, CapaDatos.DsParametrosHandyTPV.ListaConUnidadesDataTable)
        _gateways = New Dictionary(Of Decimal, IPaymentGateway)
        _log = New FileLogger("Handy")
        AddHandler Tpv.FunctionSelect, AddressOf OnFunctionSelect
        AddHandler Tpv.Comment, AddressOf OnComment
        AddHandler Tpv.Supplement, AddressOf OnSupplement
        AddHandler Tpv.TextNotify, AddressOf OnMessage
    End Sub

    Public ReadOnly Property TPV As CapaDatosProcesos.OrderEntry

    ''' <summary>The handler (screen) the handheld's next commands go to.</summary>
    Public Sub SetState(ByVal Estado As CommandTransport)
        _transport = Estado
        _pendingFunction = FuncionesTpv.Vacia
        _pendingLine = Nothing
    End Sub

#Region "Lo que espera el handy"

    ' The engine opens the screen of a function (FunctionSelect) or asks a line's comments or
    ' supplements: the handheld then awaits that input.

    Private Sub OnFunctionSelect(ByRef Funcion As FuncionesTpv, ByRef Aceptado As Boolean, ByVal Todas As Boolean)
        _pendingFunction = Funcion
    End Sub

    Private Sub OnComment(ByVal Comentarios As CapaDatos.DsComandas.Comandas_ComentariosDataTable, ByVal Fila As DataRow, ByVal Linea As Decimal)
        _pendingFunction = FuncionesTpv.TpvComentarios
        _pendingLine = TryCast(Fila, CapaDatos.DsComandas.Comandas_LineasRow)
    End Sub

    Private Sub OnSupplement(ByVal Suplementos As CapaDatos.DsComandas.Comandas_SuplementosDataTable, ByVal Linea As CapaDatos.DsComandas.Comandas_LineasRow)
        _pendingFunction = FuncionesTpv.TpvSuplementos
        _pendingLine = Linea
    End Sub

    ''' <summary>A message of the engine (a refusal) goes to the handheld, in its state's Messages.</summary>
    Private Sub OnMessage(ByVal Texto As String)
        _transport.Messages.Add(Texto)
    End Sub

    Public Function IsAwaitingInput() As Boolean
        Return _pendingFunction <> FuncionesTpv.Vacia
    End Function

    Public ReadOnly Property AwaitingMenu As Boolean
        Get
            Return _pendingFunction = FuncionesTpv.TpvMenu
        End Get
    End Property

    Public ReadOnly Property AwaitingKit As Boolean
        Get
            Return _pendingFunction = FuncionesTpv.TpvPack
        End Get
    End Property

    Public ReadOnly Property AwaitingQuantity As Boolean
        Get
            Return _pendingFunction = FuncionesTpv.TpvUnidades
        End Get
    End Property

    Public ReadOnly Property AwaitingModifier As Boolean
        Get
            Return _pendingFunction = FuncionesTpv.TpvFastFood
        End Get
    End Property

    Public Function IsAwaitingSupplement() As Boolean
        Return _pendingFunction = FuncionesTpv.TpvSuplementos
    End Function

    Public ReadOnly Property SeparationActive As Boolean
        Get
            Return _pendingFunction = FuncionesTpv.TpvSepararFactura
        End Get
    End Property

    ''' <summary>
    ''' The quantity typed goes to the line awaiting it (TpvUnidades); True while a quantity is
    ''' still awaited.
    ''' </summary>
    Public Function ApplyQuantity(ByVal Cantidad As Decimal) As Boolean
        If _pendingLine Is Nothing Then Return AwaitingQuantity
        _pendingFunction = FuncionesTpv.Vacia
        TPV.ExecuteFunction(FuncionesTpv.TpvUnidades, Cantidad.ToString(), _pendingLine, False, False)
        _pendingLine = Nothing
        Return AwaitingQuantity
    End Function

    ''' <summary>The print level new lines take.</summary>
    Public ReadOnly Property PendingLevel As Integer
        Get
            Return TPV.CurrentLevel
        End Get
    End Property

#End Region

#Region "Grupo de trabajo"

    ''' <summary>The work group pays directly (Tipo_PagoDirecto).</summary>
    Public ReadOnly Property DirectPayment As Boolean
        Get
            Return _workGroup IsNot Nothing AndAlso _workGroup.Tipo_PagoDirecto <> 0
        End Get
    End Property

    ''' <summary>The work group asks the amount handed over in cash (Peticion_Cambio).</summary>
    Public ReadOnly Property AskCashAmount As Boolean
        Get
            Return _workGroup IsNot Nothing AndAlso _workGroup.Peticion_Cambio
        End Get
    End Property

    Public ReadOnly Property SkipCashEntry As Boolean
        Get
            Return Not AskCashAmount
        End Get
    End Property

    ''' <summary>The work group asks the covers and the order has none yet.</summary>
    Public ReadOnly Property PendingDiners As Boolean
        Get
            Return _workGroup IsNot Nothing AndAlso _workGroup.Peticion_Comensales AndAlso TPV.CurrentOrder.Cabecera.Comensales = 0
        End Get
    End Property

    ''' <summary>Selling with no table.</summary>
    Public ReadOnly Property IsDirectSale As Boolean
        Get
            Return TPV.TableNumber = 0
        End Get
    End Property

    ''' <summary>The table or sub-table changed since the handheld last asked.</summary>
    Public Function TableLabelChanged() As Boolean
        Dim Etiqueta As String = TPV.TableNumber.ToString() & "/" & TPV.CurrentSubTable.ToString()
        Dim Cambiada As Boolean = Etiqueta <> _tableLabel
        _tableLabel = Etiqueta
        Return Cambiada
    End Function

#End Region

#Region "Pasarelas"

    ''' <summary>The log of the handheld's gateway payments.</summary>
    Public ReadOnly Property Log As CapaUtil.ILog
        Get
            Return _log
        End Get
    End Property

    ''' <summary>
    ''' The gateway the handheld manages for the payment method, Nothing when it manages none.
    ''' </summary>
    Public Function GetInfoActivacionPasarela(ByVal FormaPago As Decimal) As IPaymentGateway
        Dim Pasarela As IPaymentGateway = Nothing
        _gateways.TryGetValue(FormaPago, Pasarela)
        Return Pasarela
    End Function

#End Region

#Region "Impresion"

    ''' <summary>The last document the terminal printed for this handheld.</summary>
    Public Function GetPrintDocument() As MemoryStream
        Return _buffer
    End Function

    Public Sub NotifyImpresion(ms As MemoryStream, tipo As Perifericos.IPrinterObserver.TipoDeDisenyoGenerado, destino As Perifericos.PrinterObserverInfo.DestinoImpresion) Implements Perifericos.IPrinterObserver.NotifyImpresion
        _buffer = ms
    End Sub

    Public Function GetPrinterInfo(destinoImpresion As Perifericos.PrinterObserverInfo.DestinoImpresion) As Perifericos.PrinterObserverInfo Implements Perifericos.IPrinterObserver.GetPrinterInfo
        Return New Perifericos.PrinterObserverInfo(_deviceId.ToString())
    End Function

    Protected Overrides Function DameIdentificadorDispositivo() As Perifericos.IdenticadorDispositivo
        Return _deviceId
    End Function

    Protected Overrides Sub PararDispositivo()
        _stopping = True
        _started = False
    End Sub

    Protected Overrides Sub LiberarRecursosEDT()
        RemoveHandler TPV.FunctionSelect, AddressOf OnFunctionSelect
        RemoveHandler TPV.Comment, AddressOf OnComment
        RemoveHandler TPV.Supplement, AddressOf OnSupplement
        RemoveHandler TPV.TextNotify, AddressOf OnMessage
    End Sub

#End Region

#Region "Perfil"

    ''' <summary>The terminal's profile the handheld's catalogue is made from.</summary>
    Private ReadOnly Property PosTerminal As PosTerminalProfile
        Get
            Return New PosTerminalProfile(TPV, _workGroup)
        End Get
    End Property

    ''' <summary>
    ''' The room designs of the profile: no file holds where they are kept, so none is sent.
    ''' </summary>
    Private Function BuildRoomLayouts(ByVal Perfil As Decimal) As List(Of LantaZa.ProtoDisenyoSalon)
        Return New List(Of LantaZa.ProtoDisenyoSalon)
    End Function

#End Region

End Class

''' <summary>
''' The terminal and profile a handheld's catalogue is read for: the work group's profile of
''' departments and articles.
''' </summary>
Public Class PosTerminalProfile
    Public ReadOnly Property Profiles As ProfileRepository
    Public ReadOnly Property ProfileCode As Decimal
    Public ReadOnly Property TerminalNumber As Decimal
    Public ReadOnly Property RoomLayoutProfile As Decimal

    Public Sub New(ByVal Tpv As CapaDatosProcesos.OrderEntry, ByVal GrupoTrabajo As CapaDatos.DsParametrosHandyTPV.GruposTrabajoRow)
        _ProfileCode = If(GrupoTrabajo Is Nothing, 0D, GrupoTrabajo.Num_Perfil_DepArt)
        _RoomLayoutProfile = If(GrupoTrabajo Is Nothing, 0D, GrupoTrabajo.Num_Plantilla)
        _TerminalNumber = Tpv.CurrentSession.TerminalSettings.Codigo
        _Profiles = New ProfileRepository()
    End Sub
End Class

''' <summary>
''' The rows of the terminals' profiles (departments, sub-departments, articles, comments), read
''' from their tables when asked.
''' </summary>
Public Class ProfileRepository

    Private Shared Function Leer(Of T As DataTable)(ByVal Tabla As T, ByVal Consulta As String, ParamArray Valores() As Object) As T
        Dim Parametros As New List(Of SqlClient.SqlParameter)
        For n As Integer = 0 To Valores.Length - 1
            Parametros.Add(New SqlClient.SqlParameter("@p" & n.ToString(), Valores(n)))
        Next
        Using ta As New CapaUtil.zTableAdapter
            ta.FillRawconParametros(Tabla, Consulta, True, True, Parametros)
        End Using
        Return Tabla
    End Function

    Public Function GetArticle(ByVal Codigo As Decimal) As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
        Dim Tabla = Leer(New CapaDatos.DsParametrosTpv.Tpv_ArticulosDataTable, "SELECT * FROM Tpv_Articulos WHERE Codigo = @p0", Codigo)
        Return If(Tabla.Rows.Count = 0, Nothing, Tabla(0))
    End Function

    Public Function GetDepartments(ByVal Perfil As Decimal, ByVal Filtro As String, ByVal Orden As String) As CapaDatos.DsPerfilesTpv.Departamentos_PerfilesRow()
        Return DirectCast(Leer(New CapaDatos.DsPerfilesTpv.Departamentos_PerfilesDataTable, "SELECT * FROM Departamentos_Perfiles WHERE Perfil = @p0", Perfil).Select(Filtro, Orden), CapaDatos.DsPerfilesTpv.Departamentos_PerfilesRow())
    End Function

    Public Function GetSubdepartments(ByVal Departamento As Decimal, ByVal Perfil As Decimal, ByVal Orden As String) As CapaDatos.DsPerfilesTpv.Tpv_DepartamentosAsociadosPerfilRow()
        Return DirectCast(Leer(New CapaDatos.DsPerfilesTpv.Tpv_DepartamentosAsociadosPerfilDataTable, "SELECT * FROM DepartamentosAsociados_Perfiles WHERE Departamento = @p0 AND Perfil = @p1", Departamento, Perfil).Select("", Orden), CapaDatos.DsPerfilesTpv.Tpv_DepartamentosAsociadosPerfilRow())
    End Function

    Public Function GetDepartmentArticles(ByVal Departamento As Decimal, ByVal Perfil As Decimal, ByVal Orden As String) As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow()
        Return DirectCast(Leer(New CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilDataTable, "SELECT * FROM Tpv_ArticulosPerfil WHERE Cod_Depto_Venta = @p0 AND Perfil = @p1", Departamento, Perfil).Select("", Orden), CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow())
    End Function

    ''' <summary>The comments of each comment profile: those of the groups the profile lists.</summary>
    Public Function GetComments(ByVal SoloVisibles As Boolean) As CapaDatos.DsPerfilesComentariosTpv.Tpv_ComentariosPerfilDataTable
        Return Leer(New CapaDatos.DsPerfilesComentariosTpv.Tpv_ComentariosPerfilDataTable,
                    "SELECT P.Codigo AS Perfil, C.Grupo, C.Codigo, C.Descripcion, C.Codigo AS Posicion FROM PerfilesGrupoComentarios P INNER JOIN Comentarios C ON C.Grupo = P.Grupo")
    End Function

    ''' <summary>The comment groups of each comment profile, in its order (Linea).</summary>
    Public Function GetCommentGroups() As CapaDatos.DsPerfilesComentariosTpv.Tpv_GruposComentariosPerfilDataTable
        Return Leer(New CapaDatos.DsPerfilesComentariosTpv.Tpv_GruposComentariosPerfilDataTable,
                    "SELECT P.Codigo AS Perfil, P.Grupo AS Codigo, G.Descripcion, P.Linea AS Posicion FROM PerfilesGrupoComentarios P INNER JOIN GrupoComentarios G ON G.Codigo = P.Grupo")
    End Function

End Class

''' <summary>
''' The menus the articles of a profile open (their CodigoAsocMenu) and their dishes, nine courses
''' a menu (DefinicionMenu, DefinicionMenu_Platos).
''' </summary>
Public Class MenuProfileLoader
    Private ReadOnly _perfil As Decimal
    Public ReadOnly Property Menus As New CapaDatos.DsParametrosHandyTPV.MenusDePerfilDataTable
    Public ReadOnly Property MenuDishes As New CapaDatos.DsParametrosHandyTPV.PlatosMenuDelPerfilDataTable

    Public Sub New(ByVal Perfil As Decimal)
        _perfil = Perfil
    End Sub

    Public Sub Load()
        Const MenusDelPerfil As String = "(SELECT CodigoAsocMenu FROM Tpv_ArticulosPerfil WHERE Perfil = @Perfil)"
        Using ta As New CapaUtil.zTableAdapter
            ta.FillRawconParametros(Menus, "SELECT * FROM DefinicionMenu WHERE Codigo IN " & MenusDelPerfil, True, True,
                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Perfil", _perfil)})
        End Using
        Using ta As New CapaUtil.zTableAdapter
            ta.FillRawconParametros(MenuDishes, "SELECT * FROM DefinicionMenu_Platos WHERE Codigo IN " & MenusDelPerfil, True, True,
                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Perfil", _perfil)})
        End Using
    End Sub

    ''' <summary>A course is set in the menu (its group code is not 0).</summary>
    Public Function GroupHasDishes(ByVal CodigoGrupo As Decimal) As Boolean
        Return CodigoGrupo <> 0
    End Function
End Class
