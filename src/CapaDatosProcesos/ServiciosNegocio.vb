Imports System.Dynamic
Imports System.ServiceModel
Imports BrabeRo.WebLink_Comandos_InOut
Imports BrabeRo.WebLink_Enums

''' <summary>
''' The request goes out as a single wrapper element named VentaNetaDiaNegocio in the service
''' namespace, with the five body members inside it, because IsWrapped is True. DebuggerStepThrough
''' makes the debugger step over the class's members instead of stopping in them.
''' </summary>
<System.Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")>
<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>
<MessageContract(WrapperName:="VentaNetaDiaNegocio", WrapperNamespace:="https://service.example/", IsWrapped:=True)>
Public Class NetDailySalesRequest
    ''' <summary>
    ''' Order sets the position of each element inside the wrapper, from Date at 0 to ThirdText at
    ''' 4. Moving the fields around in the class has no effect, but changing these numbers does.
    ''' </summary>
    <MessageBodyMember(Namespace:="https://service.example/", Order:=0)>
    Public [Date] As Date
    ''' <summary>
    ''' Date and Integer are value types, so a request built without setting Date or Number still
    ''' sends them, with Date.MinValue and 0.
    ''' </summary>
    <MessageBodyMember(Namespace:="https://service.example/", Order:=1)>
    Public Number As Integer
    ''' <summary>
    ''' The three text members are reference types and stay Nothing until the caller assigns them.
    ''' </summary>
    <MessageBodyMember(Namespace:="https://service.example/", Order:=2)>
    Public FirstText As String
    <MessageBodyMember(Namespace:="https://service.example/", Order:=3)>
    Public SecondText As String
    <MessageBodyMember(Namespace:="https://service.example/", Order:=4)>
    Public ThirdText As String
End Class

''' <summary>
''' The reply wrapper is the request's wrapper name with Response added, in the same namespace, and
''' it carries one body member at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThrough>
<System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")>
<System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>
<MessageContract(WrapperName:="VentaNetaDiaNegocioResponse", WrapperNamespace:="https://service.example/", IsWrapped:=True)>
Public Class NetDailySalesResponse
    ''' <summary>
    ''' With IsNullable True, a missing result is written as an element marked xsi:nil instead of
    ''' being left out, and it reads back as Nothing. Callers must test HasValue before using the
    ''' amount.
    ''' </summary>
    <MessageBodyMember(Namespace:="https://service.example/", Order:=0)>
    <System.Xml.Serialization.XmlElement(IsNullable:=True)>
    Public VentaNetaDiaNegocioResult As Nullable(Of Decimal)
End Class

''' <summary>
''' Holds service objects for one application domain behind the shared instance that Current
''' returns. The work sessions exist from construction, and the catalog index is made on first read.
''' </summary>
Public Class ServiceRegistry
    ''' <summary>
    ''' Shared means one instance per application domain, seen by every thread.
    ''' </summary>
    Private Shared _instance As ServiceRegistry
    Private _articleSynchronizer As ArticleSynchronizer
    Private _printJob As PrintJob2
    Private _ticketFormatter As TicketFormatter
    Private _documentTemplate As DocumentTemplate
    Private _profileArticleService As ProfileArticleService
    Private _invoicePrintRequest As InvoicePrintRequest
    Private _receiptComposer As ReceiptComposer
    Private _articleListBuilder As ArticleListBuilder
    Private _articleFilter As ArticleFilter
    Private _menuDescriptionLoader As MenuDescriptionLoader
    Private _ticketPrintRequest As TicketPrintRequest
    Private _labelBuilder As LabelBuilder
    Private _profileSettings As ProfileSettings
    Private _receiptBuilder As ReceiptBuilder
    Private _stockMovement As StockMovement
    Private _catalogGroup As CatalogGroup
    Private _configRecord As ConfigRecord
    Private _settingsReader As SettingsReader
    Private _catalogIndex As CatalogIndex
    Private _storeRegistry As StoreRegistry
    Private _priceCatalog As PriceCatalog
    Private _orderLineService As OrderLineService
    Private _catalogHolder As CatalogHolder
    Private _productCatalogState As ProductCatalogState
    Private _invoiceCommandService As InvoiceCommandService
    Private _priceRule As PriceRule
    Private _paymentService As PaymentService2
    Private _printerSettings As PrinterSettings2
    Private _documentPrinter As DocumentPrinter
    Private _receiptTemplate As ReceiptTemplate
    Private _configPair As ConfigPair
    Private _ticketLayout As TicketLayout
    Private _imageEncoder As ImageEncoder
    Private _documentSalesQuery As DocumentSalesQuery
    Private _planningBooker As PlanningBooker
    Private _connectionHolder As ConnectionHolder
    Private _documentBundle As DocumentBundle
    Private _taxRule As TaxRule
    Private _checkoutState As CheckoutState
    ''' <summary>
    ''' ReadOnly and created with the registry, so Sessions returns the same object on every read
    ''' and never returns Nothing.
    ''' </summary>
    Private ReadOnly _sessions As New WorkSessions()

    ''' <summary>
    ''' The registry of this application domain, made on first use.
    ''' </summary>
    Public Shared Function Current() As ServiceRegistry
        ' The first call creates the registry and later calls return that same object, so every
        ' field below is shared by all callers of Current.
        If _instance Is Nothing Then _instance = New ServiceRegistry()
        Return _instance
    End Function

    ''' <summary>
    ''' The work sessions of the terminals: the cash day and shift each one sells in.
    ''' </summary>
    Public ReadOnly Property Sessions As WorkSessions
        Get
            ' The same WorkSessions object is returned each time. It keeps no session data of its
            ' own, because GetSession reads the cash day again on every call.
            Return _sessions
        End Get
    End Property

    ''' <summary>
    ''' The terminal configurations (articles, profiles, prices) the services keep per terminal.
    ''' </summary>
    Public ReadOnly Property Catalog As CatalogIndex
        Get
            ' The index is made on the first read of Catalog, and every later read returns that
            ' same object.
            If _catalogIndex Is Nothing Then _catalogIndex = New CatalogIndex()
            Return _catalogIndex
        End Get
    End Property

    ''' <summary>
    ''' A terminal's work session: its last cash day (Caja_Arqueo) and the shift active in it.
    ''' </summary>
    Public Class WorkSession
        ''' <summary>
        ''' ReadOnly fields can be assigned only in the constructor, so a session cannot change
        ''' after it is built.
        ''' </summary>
        Public ReadOnly WorkDate As Date
        Public ReadOnly ShiftNumber As Integer

        Public Sub New(ByVal workDate As Date, ByVal shiftNumber As Integer)
            Me.WorkDate = workDate
            Me.ShiftNumber = shiftNumber
        End Sub
    End Class

    ''' <summary>
    ''' The answer to a session query: status 0 with the session, or -1 when the terminal has
    ''' no cash day.
    ''' </summary>
    Public Class WorkSessionResult
        ''' <summary>
        ''' Status and session are fixed at construction. With status -1 the session is Nothing, so
        ''' check GetStatus before calling GetValue.
        ''' </summary>
        Private ReadOnly _status As Integer
        Private ReadOnly _session As WorkSession

        Public Sub New(ByVal status As Integer, ByVal session As WorkSession)
            _status = status
            _session = session
        End Sub

        ''' <summary>
        ''' Returns 0 when a cash day was found and -1 when it was not. No other value is built by
        ''' GetSession.
        ''' </summary>
        Public Function GetStatus() As Integer
            Return _status
        End Function

        Public Function GetValue() As WorkSession
            Return _session
        End Function
    End Class

    ''' <summary>
    ''' Has no state. Each call asks CashClosing for the terminal's last cash day.
    ''' </summary>
    Public Class WorkSessions
        ''' <summary>
        ''' The terminal's current work session, read from its last cash day each time (another
        ''' till may close the day or the shift at any moment).
        ''' </summary>
        Public Function GetSession(ByVal terminal As Decimal) As WorkSessionResult
            ' These locals get their values from LeerUltimaCaja and are read only when it returns
            ' True.
            Dim fecha As Date
            Dim turno As Integer
            ' CInt rounds the Decimal terminal to the nearest Integer, with halves going to the
            ' even number (2.5 becomes 2, 3.5 becomes 4). A value outside the Integer range throws
            ' OverflowException before the lookup runs.
            If Not CashClosing.LeerUltimaCaja(CInt(terminal), fecha, turno) Then Return New WorkSessionResult(-1, Nothing)
            ' A new result and a new session are built on every call, so two calls never share a
            ' WorkSession object.
            Return New WorkSessionResult(0, New WorkSession(fecha, turno))
        End Function
    End Class
End Class

''' <summary>
''' Gives the per-domain service object and reads the token settings for a server port from
''' Config_WebService_Servidores.
''' </summary>
Public Class ArticleService
    ''' <summary>
    ''' Shared, so there is one instance per application domain for all threads.
    ''' </summary>
    Private Shared _instance As ArticleService
    Private _sessionContext As SessionContext
    Private _sortClauseBuilder As SortClauseBuilder
    Private _priceRules As PriceRules
    Private _articleOrderMapper As ArticleOrderMapper
    Private _customerData As CustomerData
    Private _sessionData As SessionData
    Private _sessionCarrier As SessionCarrier
    Private _jwtValidator As CapaUtil.IJWTValidator
    Private _sessionHolder As SessionHolder
    Private _sharedConfig As SharedConfig
    Private _passwordHasher As IPasswordHasher
    Private _contextHolder As ContextHolder
    Private _paqueteria As DominioCustomerAndFood_TPV.PaqueteriaTPV
    Private _log As CapaUtil.ILog

    ''' <summary>
    ''' The one instance of the services, made on first use.
    ''' </summary>
    Public Shared Function Instance() As ArticleService
        ' Lazy creation on the first call; later calls return the instance already stored in
        ' _instance.
        If _instance Is Nothing Then
            _instance = New ArticleService()
        End If
        Return _instance
    End Function

    ''' <summary>
    ''' The JWT validator of the commands that need a token (Nothing while none is given).
    ''' </summary>
    Public ReadOnly Property CommandProcessor As CapaUtil.IJWTValidator
        Get
            Return _jwtValidator
        End Get
    End Property

    ''' <summary>
    ''' Returns this same object, so a caller that wants the auth configuration reaches GetConfig on
    ''' the shared instance.
    ''' </summary>
    Public ReadOnly Property AuthConfigProvider As ArticleService
        Get
            Return Me
        End Get
    End Property

    ''' <summary>
    ''' The token settings of this terminal's server on the port: its key (ClaveEncriptacion) and
    ''' audience (Audiencia); Nothing when no server row has the port.
    ''' </summary>
    Public Function GetConfig(ByVal ip As String, ByVal puerto As Integer) As CapaUtil.IStatelessAuthConfig
        ' A typed table from the DsConfigWebService dataset, so each row can be read through named
        ' members such as ClaveEncriptacion.
        Dim Servidores As New CapaDatos.DsConfigWebService.Config_WebService_ServidoresDataTable
        ' Using disposes the adapter when the block ends, including when the fill throws.
        Using Adaptador As New CapaUtil.zTableAdapter
            Adaptador.MostrarMensajesError = False
            ' Both values go in as SQL parameters. The terminal is the application's default
            ' terminal, and the port is the caller's argument.
            Adaptador.FillConParametros(Servidores, "*", "Config_WebService_Servidores", "Terminal = @Terminal AND ListeningPort = @Puerto",
                                        New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", CapaUtil.zClsAplicacion.TerminalPorDefecto),
                                                                                  New SqlClient.SqlParameter("@Puerto", puerto)}, "", True)
        End Using
        ' The loop returns on its first pass, so only the first row the fill gives is used. An
        ' empty table falls through to Return Nothing.
        For Each Fila As CapaDatos.DsConfigWebService.Config_WebService_ServidoresRow In Servidores.Rows
            ' Typed row accessors throw on DBNull, so each column is tested with IsNull first and
            ' a null column becomes an empty string.
            Dim Clave As String = If(Fila.IsNull("ClaveEncriptacion"), "", Fila.ClaveEncriptacion)
            Dim Audiencia As String = If(Fila.IsNull("Audiencia"), "", Fila.Audiencia)
            ' The key is the UTF-8 bytes of the text, so the ASCII text "abc" gives three bytes.
            ' The audience is passed as a one-element array.
            Return New StatelessAuthConfig(System.Text.Encoding.UTF8.GetBytes(Clave), {Audiencia})
        Next
        Return Nothing
    End Function
End Class

Public Class ProfileSettings
    Private _priceRules As PriceRules
    Private _sortClauseBuilder As SortClauseBuilder
    Private _sessionContext As SessionContext
End Class

Public Class ArticleFilter
    Private _sessionContext As SessionContext
    Private _priceRules As PriceRules
    Private _sortClauseBuilder As SortClauseBuilder
    Private _articleOrderMapper As ArticleOrderMapper
    Private _filterText As String

    ''' <summary>
    ''' The allergens of the articles (Articulos_Alergias), each once, with its description in
    ''' the language asked for (CartaElectronica_Alergias.Descripcion_Idioma1 to 4; language 1's
    ''' where the other is empty or the language is outside 1 to 4).
    ''' </summary>
    Public Function ObtenerAlergenos(ByVal articulos As List(Of Decimal), ByVal idioma As Integer) As ExportSet
        ' The same list object goes into the result on the empty-input path and on the success
        ' path. Only the failure path returns no list.
        Dim salida As New List(Of BrabeRo.WebLink_Comandos_InOut.AlergenoDataType)
        ' With no article codes the method returns Ok with an empty list and runs no query, since
        ' an IN clause needs at least one value.
        If articulos Is Nothing OrElse articulos.Count = 0 Then Return New ExportSet(New AllergenList(salida))

        ' Builds one parameter per distinct code. For articles {5, 5, 7}, Distinct gives 5 and 7,
        ' the names are @Articulo0 and @Articulo1, and the clause becomes
        ' "Articulos_Alergias.Codigo IN (@Articulo0, @Articulo1)".
        Dim parametros As New List(Of SqlClient.SqlParameter)
        Dim nombres As New List(Of String)
        For Each codigo As Decimal In articulos.Distinct()
            ' nombres.Count is read before the Add, so the first name gets suffix 0 and each next
            ' name gets the next number.
            nombres.Add("@Articulo" & nombres.Count)
            parametros.Add(New SqlClient.SqlParameter(nombres.Last(), codigo))
        Next
        Dim tabla As New DataTable
        Dim ta As New CapaUtil.zTableAdapter
        ta.MostrarMensajesError = False
        ' DISTINCT over the allergen columns means an allergen linked to several of the articles
        ' comes back once. The rows are ordered by the allergen code.
        ta.FillConParametros(tabla, "DISTINCT CartaElectronica_Alergias.*",
                             "Articulos_Alergias INNER JOIN CartaElectronica_Alergias ON CartaElectronica_Alergias.Codigo = Articulos_Alergias.Cod_Alergia",
                             "Articulos_Alergias.Codigo IN (" & String.Join(", ", nombres) & ")", parametros, "CartaElectronica_Alergias.Codigo", True)
        ' A failed fill returns ExportKind.Failed with the adapter's error text. If that text is
        ' empty, GetMessage falls back to "Failed".
        If ta.ErrorCodigo <> 0 Then Return New ExportSet(ExportSet.ExportKind.Failed, ta.ErrorDescripcion)

        ' Language 3 reads Descripcion_Idioma3. Language 0 or 5 reads Descripcion_Idioma1, so the
        ' column name always exists in the result.
        Dim columna As String = If(idioma >= 1 AndAlso idioma <= 4, "Descripcion_Idioma" & idioma, "Descripcion_Idioma1")
        For Each fila As DataRow In tabla.Rows
            ' A null value in the chosen column becomes an empty string, and that empty string
            ' triggers the language 1 fallback on the next line.
            Dim texto As String = If(fila.IsNull(columna), "", CStr(fila(columna)))
            ' For language 1 itself, the fallback reads the same column again, so an empty
            ' language 1 text stays empty.
            If texto = "" AndAlso Not fila.IsNull("Descripcion_Idioma1") Then texto = CStr(fila("Descripcion_Idioma1"))
            ' The code is read as Decimal with CDec, whatever numeric type the column holds.
            salida.Add(New BrabeRo.WebLink_Comandos_InOut.AlergenoDataType With {.Codigo = CDec(fila("Codigo")), .Descripcion = texto})
        Next
        Return New ExportSet(New AllergenList(salida))
    End Function
End Class

Partial Public Class ProfileRecordSet
    Implements IResultSet(Of ProfileRecordSet.ProfileStatus, TimeRecord)

    ''' <summary>
    ''' Set only by the constructors. Its Integer value is what callers compare with ProfileStatus
    ''' members.
    ''' </summary>
    Private _status As ProfileRecordSet.ProfileStatus
    ''' <summary>
    ''' Protected lets derived classes assign the data, while the status stays Private.
    ''' </summary>
    Protected _data As TimeRecord

    ''' <summary>
    ''' Every status enum here uses 0 for Ok, and an enum field that was never assigned also reads
    ''' as 0, so a set whose status was never set reports success.
    ''' </summary>
    Public Enum ProfileStatus As Integer
        ''' <summary>
        ''' Pending at -2 sits below Failed and appears only in this enum.
        ''' </summary>
        Pending = -2
        Failed = -1
        Ok = 0
        Code1 = 1
        Code2 = 2
        Code3 = 3
    End Enum

    ''' <summary>
    ''' Builds a set that carries a status and no data, so GetData returns Nothing.
    ''' </summary>
    Public Sub New(ByVal status As ProfileRecordSet.ProfileStatus)
        _status = status
    End Sub

    ''' <summary>
    ''' A set that holds data has the status Ok.
    ''' </summary>
    Public Sub New(ByVal data As TimeRecord)
        _status = ProfileStatus.Ok
        _data = data
    End Sub

    ''' <summary>
    ''' Hands back the status given at construction, or Ok for the data constructor.
    ''' </summary>
    Public Function GetStatus() As ProfileRecordSet.ProfileStatus Implements IResultSet(Of ProfileRecordSet.ProfileStatus, TimeRecord).GetStatus
        Return _status
    End Function

    ''' <summary>
    ''' The message is always the enum name: Failed gives "Failed" and Pending gives "Pending".
    ''' There is no free-text message in this set.
    ''' </summary>
    Public Function GetMessage() As String Implements IResultSet(Of ProfileRecordSet.ProfileStatus, TimeRecord).GetMessage
        Return _status.ToString()
    End Function

    ''' <summary>
    ''' Nothing unless the data constructor was used or a derived class assigned _data.
    ''' </summary>
    Public Function GetData() As TimeRecord Implements IResultSet(Of ProfileRecordSet.ProfileStatus, TimeRecord).GetData
        Return _data
    End Function
End Class

Partial Public Class SupplementsProfileSet
    Implements IResultSet(Of SupplementsProfileSet.SupplementsStatus, EccommerceSupplementsProfile)

    ''' <summary>
    ''' Two mutable fields, assigned only by the two constructors.
    ''' </summary>
    Private _status As SupplementsProfileSet.SupplementsStatus
    Private _data As EccommerceSupplementsProfile

    ''' <summary>
    ''' Failed is -1 and Ok is 0, and Code1 to Code28 are the positive refusal codes. Any value
    ''' other than Ok means no data is held.
    ''' </summary>
    Public Enum SupplementsStatus As Integer
        Failed = -1
        Ok = 0
        Code1 = 1
        Code2 = 2
        Code3 = 3
        Code4 = 4
        Code5 = 5
        Code6 = 6
        Code7 = 7
        Code8 = 8
        Code9 = 9
        Code10 = 10
        Code11 = 11
        Code12 = 12
        Code13 = 13
        Code14 = 14
        Code15 = 15
        Code16 = 16
        Code17 = 17
        Code18 = 18
        Code19 = 19
        Code20 = 20
        Code21 = 21
        Code22 = 22
        Code23 = 23
        Code24 = 24
        Code25 = 25
        Code26 = 26
        Code27 = 27
        Code28 = 28
    End Enum

    ''' <summary>
    ''' A status-only set. GetData returns Nothing.
    ''' </summary>
    Public Sub New(ByVal status As SupplementsProfileSet.SupplementsStatus)
        _status = status
    End Sub

    ''' <summary>
    ''' Passing data always means Ok. No constructor takes both a status and data.
    ''' </summary>
    Public Sub New(ByVal data As EccommerceSupplementsProfile)
        _status = SupplementsStatus.Ok
        _data = data
    End Sub

    Public Function GetStatus() As SupplementsProfileSet.SupplementsStatus Implements IResultSet(Of SupplementsProfileSet.SupplementsStatus, EccommerceSupplementsProfile).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of SupplementsProfileSet.SupplementsStatus, EccommerceSupplementsProfile).GetMessage
        ' Enum name only, so Code7 reads as "Code7".
        Return _status.ToString()
    End Function

    Public Function GetData() As EccommerceSupplementsProfile Implements IResultSet(Of SupplementsProfileSet.SupplementsStatus, EccommerceSupplementsProfile).GetData
        Return _data
    End Function
End Class

Partial Public Class ArticleListSet
    Implements IResultSet(Of ArticleListSet.ArticleStatus, ArticleListData),
               IRequestHandler(Of xwsOutputGetFullArticlesList)

    ''' <summary>
    ''' These fields are not ReadOnly and can be reassigned after construction. The error code is
    ''' held separately from the status enum.
    ''' </summary>
    Private _status As ArticleListSet.ArticleStatus
    ''' <summary>
    ''' The message is the name of whatever enum was passed in, or empty for a page of articles.
    ''' </summary>
    Private _message As String
    Private _errorCode As ErrorMessages.ErrorCode
    Private _data As ArticleListData

    ''' <summary>
    ''' Numbers 1 to 13 mirror ArticlesStatus and 14 to 20 come from ArticleKind, so the codes of
    ''' the two sources do not overlap.
    ''' </summary>
    Public Enum ArticleStatus As Integer
        Failed = -1
        Ok = 0
        Code1 = 1
        Code2 = 2
        Code3 = 3
        Code4 = 4
        Code5 = 5
        Code6 = 6
        Code7 = 7
        Code8 = 8
        Code9 = 9
        Code10 = 10
        Code11 = 11
        Code12 = 12
        Code13 = 13
        Code14 = 14
        Code15 = 15
        Code16 = 16
        Code17 = 17
        Code18 = 18
        Code19 = 19
        Code20 = 20
        Code21 = 21
    End Enum

    ''' <summary>
    ''' The numbers 1 to 7 are offsets added to 13 in the kind constructor. Changing them changes
    ''' the status and error code a refusal reports.
    ''' </summary>
    Public Enum ArticleKind As Integer
        None = 0
        StockError = 1
        TyCError = 2
        TyCStockError = 3
        SalesError = 4
        SacError = 5
        Kind6 = 6
        Kind7 = 7
    End Enum

    ''' <summary>
    ''' A refusal of the profile search keeps its number (1 to 13) and its name as the message.
    ''' </summary>
    Public Sub New(ByVal status As ArticlesProfileSet.ArticlesStatus)
        ' The number is copied across unchanged: Perfil_Sin_Acceso (8) becomes status Code8, error
        ' code 8 and message "Perfil_Sin_Acceso". Ok (0) becomes Ok.
        _status = CType(CInt(status), ArticleStatus)
        _message = status.ToString()
        _errorCode = CType(CInt(_status), ErrorMessages.ErrorCode)
    End Sub

    ''' <summary>
    ''' A failed article search is Failed, with the step's name as the message.
    ''' </summary>
    Public Sub New(ByVal status As FilteredCommand.FilteredCommandStep)
        ' Any step other than Ok maps to Failed, so the error code is -1 and the message keeps the
        ' step's name.
        _status = If(status = FilteredCommand.FilteredCommandStep.Ok, ArticleStatus.Ok, ArticleStatus.Failed)
        _message = status.ToString()
        _errorCode = CType(CInt(_status), ErrorMessages.ErrorCode)
    End Sub

    ''' <summary>
    ''' The list's own refusals follow the profile search's: kind 1 is status 14, kind 7 is 20.
    ''' </summary>
    Public Sub New(ByVal kind As ArticleListSet.ArticleKind)
        ' SacError (5) gives 13 + 5 = 18, so the status is Code18 and the error code is 18. None
        ' short-circuits to Ok and gives message "None".
        _status = If(kind = ArticleKind.None, ArticleStatus.Ok, CType(ArticleStatus.Code13 + CInt(kind), ArticleStatus))
        _message = kind.ToString()
        _errorCode = CType(CInt(_status), ErrorMessages.ErrorCode)
    End Sub

    ''' <summary>
    ''' One page of the catalogue and the total the search counted (it may exceed the page).
    ''' </summary>
    Public Sub New(ByVal articles As List(Of EccommerceArticleListDataType), ByVal total As Integer)
        ' The error code is not assigned here and keeps its default of 0, the same number as Ok.
        _status = ArticleStatus.Ok
        _message = ""
        _data = New ArticleListData(articles, total)
    End Sub

    Public Function GetStatus() As ArticleListSet.ArticleStatus Implements IResultSet(Of ArticleListSet.ArticleStatus, ArticleListData).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ArticleListSet.ArticleStatus, ArticleListData).GetMessage
        Return _message
    End Function

    Public Function GetData() As ArticleListData Implements IResultSet(Of ArticleListSet.ArticleStatus, ArticleListData).GetData
        Return _data
    End Function

    Public Sub FillDocuments(ByVal output As xwsOutputGetFullArticlesList) Implements IRequestHandler(Of xwsOutputGetFullArticlesList).FillDocuments
        ' NumberItems gets the total the search counted, not the length of the page. When no data
        ' is held, NumberItems is left as it was.
        If _data IsNot Nothing Then output.NumberItems = _data.Count
        ' Written on every call, even when the message is empty.
        output.ErrorMessage = _message
    End Sub

    ''' <summary>
    ''' The value fixed in the constructor, or 0 for a page of articles.
    ''' </summary>
    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of xwsOutputGetFullArticlesList).GetErrorCode
        Return _errorCode
    End Function

    ''' <summary>
    ''' The same text as GetMessage: for a refusal, the name of the enum member it was built from.
    ''' </summary>
    Public Function GetErrorText() As String Implements IRequestHandler(Of xwsOutputGetFullArticlesList).GetErrorText
        Return _message
    End Function
End Class

''' <summary>
''' Result of the filtered article search (ArticleSynchronizer): the page of articles and the
''' total the search counted, or the step that failed.
''' </summary>
Public Class FilteredCommand
    Implements IResultSet(Of FilteredCommand.FilteredCommandStep, ArticleListResult)

    ''' <summary>
    ''' ReadOnly, so a result cannot change after construction.
    ''' </summary>
    Private ReadOnly _status As FilteredCommandStep
    Private ReadOnly _data As ArticleListResult

    ''' <summary>
    ''' Only two outcomes exist. ArticleListSet turns anything other than Ok into its own Failed.
    ''' </summary>
    Public Enum FilteredCommandStep As Integer
        Failed = -1
        Ok = 0
    End Enum

    Public Sub New(ByVal status As FilteredCommandStep)
        _status = status
    End Sub

    ''' <summary>
    ''' The articles and the total are wrapped together in one ArticleListResult, and the status is
    ''' always Ok.
    ''' </summary>
    Public Sub New(ByVal articles As IEnumerable(Of LantaZa.WebLink_ComandosEncriptados_InOut.InternalArticleListDataType), ByVal total As Integer)
        _status = FilteredCommandStep.Ok
        _data = New ArticleListResult(articles, total)
    End Sub

    Public Function GetStatus() As FilteredCommandStep Implements IResultSet(Of FilteredCommandStep, ArticleListResult).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of FilteredCommandStep, ArticleListResult).GetMessage
        ' Enum name only: "Failed" or "Ok".
        Return _status.ToString()
    End Function

    Public Function GetData() As ArticleListResult Implements IResultSet(Of FilteredCommandStep, ArticleListResult).GetData
        Return _data
    End Function
End Class

Public Class TimeRecord
    Private _time As Date
    Private _value As Integer
End Class

Public Interface IPasswordHasher
    ''' <summary>
    ''' The interface declares Decrypt as well as Encrypt, so any implementation must be able to
    ''' reverse its own output.
    ''' </summary>
    Function Encrypt(ByVal text As String) As String
    Function Decrypt(ByVal text As String) As String
End Interface

Partial Public Class LoginSet
    Implements IResultSet(Of LoginSet.LoginStatus, AuthSessionResponse),
               IRequestHandler(Of wsOutputLogin)

    ''' <summary>
    ''' ReadOnly fields can only be assigned in a constructor, so a LoginSet cannot change after it
    ''' is built. ProfileRecordSet, ArticleListSet, ExportNoteSet and ItemSacSet do not have this
    ''' guarantee.
    ''' </summary>
    Private ReadOnly _status As LoginSet.LoginStatus
    Private ReadOnly _message As String
    Private ReadOnly _data As AuthSessionResponse

    ''' <summary>
    ''' There is no Failed member. Every value other than 0 is a refusal, and its number becomes the
    ''' error code.
    ''' </summary>
    Public Enum LoginStatus As Integer
        Ok = 0
        Code1 = 1
        Code2 = 2
        Code3 = 3
    End Enum

    ''' <summary>
    ''' A refusal may carry its own text. Without one, GetErrorText falls back to the enum name.
    ''' </summary>
    Public Sub New(ByVal status As LoginSet.LoginStatus, Optional ByVal message As String = "")
        _status = status
        _message = message
    End Sub

    ''' <summary>
    ''' Building with data always gives Ok and an empty message.
    ''' </summary>
    Public Sub New(ByVal data As AuthSessionResponse)
        _status = LoginStatus.Ok
        _message = ""
        _data = data
    End Sub

    Public Function GetStatus() As LoginSet.LoginStatus Implements IResultSet(Of LoginSet.LoginStatus, AuthSessionResponse).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of LoginSet.LoginStatus, AuthSessionResponse).GetMessage
        Return _message
    End Function

    Public Function GetData() As AuthSessionResponse Implements IResultSet(Of LoginSet.LoginStatus, AuthSessionResponse).GetData
        Return _data
    End Function

    ''' <summary>
    ''' AuthSession is copied only when data is held. ErrorMessage is written every time, empty for
    ''' Ok.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputLogin) Implements IRequestHandler(Of wsOutputLogin).FillDocuments
        If _data IsNot Nothing Then output.AuthSession = _data.AuthSession
        output.ErrorMessage = GetErrorText()
    End Sub

    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of wsOutputLogin).GetErrorCode
        ' The status number is cast straight across, so Code3 gives error code 3 and Ok gives 0.
        Return CType(CInt(_status), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of wsOutputLogin).GetErrorText
        If _status = LoginStatus.Ok Then Return ""
        ' Ok returns "" even if a message was passed. Code2 with an empty message returns "Code2",
        ' and with a message it returns that message.
        Return If(String.IsNullOrEmpty(_message), _status.ToString(), _message)
    End Function
End Class

Partial Public Class ProfileStatusSet
    Implements IResultSet(Of ProfileStatusSet.StatusKind, StatusRecord)

    Private ReadOnly _status As ProfileStatusSet.StatusKind
    Private ReadOnly _message As String
    Private ReadOnly _data As StatusRecord

    ''' <summary>
    ''' Failed is 1 here and in ExportKind, while other sets use -1 for Failed. A check such as
    ''' status &lt; 0 misses failures from these two sets, so compare against Ok instead.
    ''' </summary>
    Public Enum StatusKind As Integer
        ''' <summary>
        ''' Only two outcomes, and there is no data on failure.
        ''' </summary>
        Ok = 0
        Failed = 1
    End Enum

    Public Sub New(ByVal status As ProfileStatusSet.StatusKind, Optional ByVal message As String = "")
        _status = status
        _message = message
    End Sub

    Public Sub New(ByVal data As StatusRecord)
        _status = StatusKind.Ok
        _message = ""
        _data = data
    End Sub

    Public Function GetStatus() As ProfileStatusSet.StatusKind Implements IResultSet(Of ProfileStatusSet.StatusKind, StatusRecord).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ProfileStatusSet.StatusKind, StatusRecord).GetMessage
        ' A passed message takes priority. Failed without one reads as "Failed".
        Return If(String.IsNullOrEmpty(_message), _status.ToString(), _message)
    End Function

    Public Function GetData() As StatusRecord Implements IResultSet(Of ProfileStatusSet.StatusKind, StatusRecord).GetData
        Return _data
    End Function
End Class

Public Class StatusRecord
    Private _text As String
    Private _value As Integer
End Class

Partial Public Class ExportSet
    Implements IResultSet(Of ExportSet.ExportKind, AllergenList)

    Private ReadOnly _status As ExportSet.ExportKind
    Private ReadOnly _message As String
    Private ReadOnly _data As AllergenList

    Public Enum ExportKind As Integer
        ''' <summary>
        ''' Same numbering as StatusKind. ObtenerAlergenos uses Failed for a database error and Ok
        ''' for the allergen list.
        ''' </summary>
        Ok = 0
        Failed = 1
    End Enum

    ''' <summary>
    ''' A status-only set. GetData returns Nothing.
    ''' </summary>
    Public Sub New(ByVal status As ExportSet.ExportKind, Optional ByVal message As String = "")
        _status = status
        _message = message
    End Sub

    Public Sub New(ByVal data As AllergenList)
        _status = ExportKind.Ok
        _message = ""
        _data = data
    End Sub

    Public Function GetStatus() As ExportSet.ExportKind Implements IResultSet(Of ExportSet.ExportKind, AllergenList).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ExportSet.ExportKind, AllergenList).GetMessage
        ' Falls back to the enum name when the message is empty, so a database error without a
        ' description reads as "Failed".
        Return If(String.IsNullOrEmpty(_message), _status.ToString(), _message)
    End Function

    Public Function GetData() As AllergenList Implements IResultSet(Of ExportSet.ExportKind, AllergenList).GetData
        Return _data
    End Function
End Class

Partial Public Class DocumentExportSet
    Implements IResultSet(Of DocumentExportSet.DocumentExportKind, IDictionary(Of TipoDocumentoWebLink, IEnumerable(Of ExpandoObject))),
               IRequestHandler(Of wsOutputExportDocumentsByExportProfile),
               IRequestHandler(Of wsOutputExportStockAndSalesSummaryByExportProfile),
               IRequestHandler(Of wsOutputExportManagmentDocumentsByExportProfile),
               IRequestHandler(Of wsOutputExportPurchaseNotes)

    ''' <summary>
    ''' This one set serves four request output types through its IRequestHandler implementations,
    ''' so a change to its status or message reaches all four exports.
    ''' </summary>
    Private ReadOnly _status As DocumentExportSet.DocumentExportKind
    Private ReadOnly _message As String
    Private ReadOnly _documentsByType As IDictionary(Of TipoDocumentoWebLink, IEnumerable(Of ExpandoObject))
    ''' <summary>
    ''' Decimal keys compare by value and ignore scale, so 1.0 and 1.00 land on the same entry.
    ''' </summary>
    Private ReadOnly _documentsByKey As IDictionary(Of Decimal, IEnumerable(Of ExpandoObject))
    Private ReadOnly _documentByType As IDictionary(Of TipoDocumentoWebLink, ExpandoObject)
    ''' <summary>
    ''' ExpandoObject members are resolved at run time, so a misspelt property name fails only when
    ''' it is read, not at compile time.
    ''' </summary>
    Private ReadOnly _document As ExpandoObject

    ''' <summary>
    ''' Failed is -1 and Ok is 0, and Code1 to Code6 are the positive refusal codes.
    ''' </summary>
    Public Enum DocumentExportKind As Integer
        Failed = -1
        Ok = 0
        Code1 = 1
        Code2 = 2
        Code3 = 3
        Code4 = 4
        Code5 = 5
        Code6 = 6
    End Enum

    ''' <summary>
    ''' Built for a refusal, with no data. Every FillDocuments then writes Nothing into its data
    ''' member, followed by the error text.
    ''' </summary>
    Public Sub New(ByVal status As DocumentExportSet.DocumentExportKind, Optional ByVal message As String = "")
        _status = status
        _message = message
    End Sub

    ''' <summary>
    ''' The lists of documents of each type an export profile gives.
    ''' </summary>
    Public Sub New(ByVal documentsByType As IDictionary(Of TipoDocumentoWebLink, IEnumerable(Of ExpandoObject)))
        ' Used for the documents export, and the only data that GetData returns.
        _status = DocumentExportKind.Ok
        _message = ""
        _documentsByType = documentsByType
    End Sub

    ''' <summary>
    ''' The stock and sales summary rows, by key.
    ''' </summary>
    Public Sub New(ByVal documentsByKey As IDictionary(Of Decimal, IEnumerable(Of ExpandoObject)))
        ' Used for the stock and sales summary. GetData returns Nothing for this set.
        _status = DocumentExportKind.Ok
        _message = ""
        _documentsByKey = documentsByKey
    End Sub

    ''' <summary>
    ''' One management document of each type.
    ''' </summary>
    Public Sub New(ByVal documentByType As IDictionary(Of TipoDocumentoWebLink, ExpandoObject))
        ' One object per document type, unlike the lists held in _documentsByType.
        _status = DocumentExportKind.Ok
        _message = ""
        _documentByType = documentByType
    End Sub

    ''' <summary>
    ''' A single exported document (the purchase notes).
    ''' </summary>
    Public Sub New(ByVal document As ExpandoObject)
        ' A single document, delivered only through the purchase notes FillDocuments.
        _status = DocumentExportKind.Ok
        _message = ""
        _document = document
    End Sub

    Public Function GetStatus() As DocumentExportSet.DocumentExportKind Implements IResultSet(Of DocumentExportSet.DocumentExportKind, IDictionary(Of TipoDocumentoWebLink, IEnumerable(Of ExpandoObject))).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of DocumentExportSet.DocumentExportKind, IDictionary(Of TipoDocumentoWebLink, IEnumerable(Of ExpandoObject))).GetMessage
        Return If(String.IsNullOrEmpty(_message), _status.ToString(), _message)
    End Function

    ''' <summary>
    ''' Only the lists by type are returned. Sets built with the other data constructors return
    ''' Nothing here.
    ''' </summary>
    Public Function GetData() As IDictionary(Of TipoDocumentoWebLink, IEnumerable(Of ExpandoObject)) Implements IResultSet(Of DocumentExportSet.DocumentExportKind, IDictionary(Of TipoDocumentoWebLink, IEnumerable(Of ExpandoObject))).GetData
        Return _documentsByType
    End Function

    ''' <summary>
    ''' The request type picks the overload. Each overload copies one data field, even when it is
    ''' Nothing, and then the error text.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputExportDocumentsByExportProfile) Implements IRequestHandler(Of wsOutputExportDocumentsByExportProfile).FillDocuments
        output.DocumentsLists = _documentsByType
        output.ErrorMessage = GetErrorText()
    End Sub

    ''' <summary>
    ''' Hands over the same dictionary object, not a copy.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputExportStockAndSalesSummaryByExportProfile) Implements IRequestHandler(Of wsOutputExportStockAndSalesSummaryByExportProfile).FillDocuments
        output.ExportedData = _documentsByKey
        output.ErrorMessage = GetErrorText()
    End Sub

    ''' <summary>
    ''' Management documents come from _documentByType, which holds one document per type, not
    ''' _documentsByType.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputExportManagmentDocumentsByExportProfile) Implements IRequestHandler(Of wsOutputExportManagmentDocumentsByExportProfile).FillDocuments
        output.DocumentsLists = _documentByType
        output.ErrorMessage = GetErrorText()
    End Sub

    ''' <summary>
    ''' The single document is written to ExportedData, the same member name the stock summary uses,
    ''' but on a different output type.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputExportPurchaseNotes) Implements IRequestHandler(Of wsOutputExportPurchaseNotes).FillDocuments
        output.ExportedData = _document
        output.ErrorMessage = GetErrorText()
    End Sub

    ''' <summary>
    ''' One method implements GetErrorCode for all four interfaces. Failed gives -1, and Code4 gives
    ''' 4.
    ''' </summary>
    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of wsOutputExportDocumentsByExportProfile).GetErrorCode, IRequestHandler(Of wsOutputExportStockAndSalesSummaryByExportProfile).GetErrorCode, IRequestHandler(Of wsOutputExportManagmentDocumentsByExportProfile).GetErrorCode, IRequestHandler(Of wsOutputExportPurchaseNotes).GetErrorCode
        Return CType(CInt(_status), ErrorMessages.ErrorCode)
    End Function

    ''' <summary>
    ''' Shared by all four interfaces: empty for Ok, otherwise the message or, when the message is
    ''' empty, the enum name.
    ''' </summary>
    Public Function GetErrorText() As String Implements IRequestHandler(Of wsOutputExportDocumentsByExportProfile).GetErrorText, IRequestHandler(Of wsOutputExportStockAndSalesSummaryByExportProfile).GetErrorText, IRequestHandler(Of wsOutputExportManagmentDocumentsByExportProfile).GetErrorText, IRequestHandler(Of wsOutputExportPurchaseNotes).GetErrorText
        If _status = DocumentExportKind.Ok Then Return ""
        Return GetMessage()
    End Function
End Class

''' <summary>
''' Each set binds TStatus to its own nested enum, so status codes from different sets are not
''' comparable even when the numbers match.
''' </summary>
Public Interface IResultSet(Of TStatus, TData)
    ''' <summary>
    ''' The status type is the set's own nested enum.
    ''' </summary>
    Function GetStatus() As TStatus
    ''' <summary>
    ''' Each implementation in this file either returns the enum name or a stored message with the
    ''' enum name as fallback.
    ''' </summary>
    Function GetMessage() As String
    ''' <summary>
    ''' Most sets here return Nothing when built from a status alone.
    ''' </summary>
    Function GetData() As TData
End Interface

''' <summary>
''' This is implemented once per output type, so a set handling several outputs has one
''' FillDocuments for each type.
''' </summary>
Public Interface IRequestHandler(Of TOutput)
    ''' <summary>
    ''' Writes the set's data and error text into the service's output object, once for each output
    ''' type the set serves.
    ''' </summary>
    Sub FillDocuments(ByVal output As TOutput)
    ''' <summary>
    ''' Every implementation here casts the status's Integer value straight to
    ''' ErrorMessages.ErrorCode.
    ''' </summary>
    Function GetErrorCode() As ErrorMessages.ErrorCode
    ''' <summary>
    ''' Every implementation here returns "" for Ok, so an empty string means success.
    ''' </summary>
    Function GetErrorText() As String
End Interface

Public Class SalesTree
    Private _kind As SalesTree.SalesKind
    Private _lines As List(Of SalesTree.SalesLine)

    ''' <summary>
    ''' The second group of names share the numbers of the first. Because each value has two names,
    ''' ToString on a value may return either one.
    ''' </summary>
    Public Enum SalesKind As Integer
        None = 0
        Kind1 = 1
        Kind2 = 2
        Kind3 = 3
        Kind4 = 4

        Sin_error = None
        Datos_obligatorios_faltantes = Kind1
        Rango_numerico_invalido = Kind2
        Error_en_base_de_datos = Kind3
        Algunos_suministros_han_causado_errores = Kind4
    End Enum

    ''' <summary>
    ''' Chains to the full constructor with a new empty list, so _lines is never Nothing from this
    ''' path.
    ''' </summary>
    Public Sub New(ByVal Tipo As SalesTree.SalesKind)
        Me.New(Tipo, New List(Of SalesTree.SalesLine))
    End Sub

    ''' <summary>
    ''' The list is stored as given, not copied, so later changes by the caller show up in the tree.
    ''' </summary>
    Public Sub New(ByVal Tipo As SalesTree.SalesKind, ByVal Lineas As List(Of SalesTree.SalesLine))
        _kind = Tipo
        _lines = Lineas
    End Sub

    ''' <summary>
    ''' One checked article: its code, the position given at construction, and the error codes found
    ''' for it.
    ''' </summary>
    Public Class SalesLine
        Private _number As Integer
        Private _amount As Decimal
        ''' <summary>
        ''' A line can carry several statuses at once. The List keeps insertion order and does not
        ''' reject duplicates.
        ''' </summary>
        Private _statuses As List(Of SalesTree.SalesLine.LineStatus)

        ''' <summary>
        ''' Codes are plain Integers. Keep the existing numbers when adding new codes, since
        ''' renumbering changes the meaning of any value already held as an Integer.
        ''' </summary>
        Public Enum LineStatus As Integer
            ''' <summary>
            ''' Code1 to Code68 carry no meaning of their own. The named aliases below give the
            ''' meaning of each number.
            ''' </summary>
            Ok = 0
            Code1 = 1
            Code2 = 2
            Code3 = 3
            Code4 = 4
            Code5 = 5
            Code6 = 6
            Code7 = 7
            Code8 = 8
            Code9 = 9
            Code10 = 10
            Code11 = 11
            Code12 = 12
            Code13 = 13
            Code14 = 14
            Code15 = 15
            Code16 = 16
            Code17 = 17
            Code18 = 18
            Code19 = 19
            Code20 = 20
            Code21 = 21
            Code22 = 22
            Code23 = 23
            Code24 = 24
            Code25 = 25
            Code26 = 26
            Code27 = 27
            Code28 = 28
            Code29 = 29
            Code30 = 30
            Code31 = 31
            Code32 = 32
            Code33 = 33
            Code34 = 34
            Code35 = 35
            Code36 = 36
            Code37 = 37
            Code38 = 38
            Code39 = 39
            Code40 = 40
            Code41 = 41
            Code42 = 42
            Code43 = 43
            Code44 = 44
            Code45 = 45
            Code46 = 46
            Code47 = 47
            Code48 = 48
            Code49 = 49
            Code50 = 50
            Code51 = 51
            Code52 = 52
            Code53 = 53
            Code54 = 54
            Code55 = 55
            Code56 = 56
            Code57 = 57
            Code58 = 58
            Code59 = 59
            Code60 = 60
            Code61 = 61
            Code62 = 62
            Code63 = 63
            Code64 = 64
            Code65 = 65
            Code66 = 66
            Code67 = 67
            Code68 = 68

            ''' <summary>
            ''' The names the price checks use for the same codes.
            ''' </summary>
            Sin_Errores = Ok
            ''' <summary>
            ''' Each alias equals a CodeN value, so converting either name to Integer gives the same
            ''' number. For example, Precio_Base_Combinado_1_Invalido is 12.
            ''' </summary>
            Codigo_Articulo_Invalido = Code1
            Precio_1_Invalido = Code2
            Precio_2_Invalido = Code3
            Precio_3_Invalido = Code4
            Precio_4_Invalido = Code5
            Precio_5_Invalido = Code6
            Dto_Precio_1_Invalido = Code7
            Dto_Precio_2_invalido = Code8
            Dto_Precio_3_Invalido = Code9
            Dto_Precio_4_Invalido = Code10
            Dto_Precio_5_Invalido = Code11
            Precio_Base_Combinado_1_Invalido = Code12
            Precio_Base_Combinado_2_Invalido = Code13
            Precio_Base_Combinado_3_Invalido = Code14
            Precio_Base_Combinado_4_Invalido = Code15
            Precio_Base_Combinado_5_Invalido = Code16
            Precio_Aux_Combinado_1_Invalido = Code17
            Precio_Aux_Combinado_2_Invalido = Code18
            Precio_Aux_Combinado_3_Invalido = Code19
            Precio_Aux_Combinado_4_Invalido = Code20
            Precio_Aux_Combinado_5_Invalido = Code21
            Precio_1_Proporcion_9_Invalido = Code22
            Precio_3_Proporcion_9_Invalido = Code23
            Precio_4_Proporcion_9_Invalido = Code24
            Precio_5_Proporcion_9_Invalido = Code25
            Precio_1_Proporcion_3_Invalido = Code26
            Precio_3_Proporcion_3_Invalido = Code27
            Precio_4_Proporcion_3_Invalido = Code28
            Precio_5_Proporcion_3_Invalido = Code29
            Precio_1_Proporcion_4_Invalido = Code30
            Precio_3_Proporcion_4_Invalido = Code31
            Precio_4_Proporcion_4_Invalido = Code32
            Precio_5_Proporcion_4_Invalido = Code33
            Precio_1_Proporcion_5_Invalido = Code34
            Precio_3_Proporcion_5_Invalido = Code35
            Precio_4_Proporcion_5_Invalido = Code36
            Precio_5_Proporcion_5_Invalido = Code37
            Precio_1_Proporcion_6_Invalido = Code38
            Precio_3_Proporcion_6_Invalido = Code39
            Precio_4_Proporcion_6_Invalido = Code40
            Precio_5_Proporcion_6_Invalido = Code41
            Precio_1_Proporcion_7_Invalido = Code42
            Precio_3_Proporcion_7_Invalido = Code43
            Precio_4_Proporcion_7_Invalido = Code44
            Precio_5_Proporcion_7_Invalido = Code45
            Precio_1_Proporcion_8_Invalido = Code46
            Precio_Rebajas_1_Invalido = Code47
            Precio_Rebajas_2_Invalido = Code48
            Precio_Rebajas_3_Invalido = Code49
            Dto_Rebajas_1_Invalido = Code50
            Dto_Rebajas_2_Invalido = Code51
            Dto_Rebajas_3_Invalido = Code52
            Articulo_no_existente = Code53
            ' The price checks that had no code of their own take the free codes, so each field
            ' reports itself.
            Precio_1_Proporcion_2_Invalido = Code54
            Precio_2_Proporcion_2_Invalido = Code55
            Precio_3_Proporcion_2_Invalido = Code56
            Precio_4_Proporcion_2_Invalido = Code57
            Precio_5_Proporcion_2_Invalido = Code58
            Precio_2_Proporcion_3_Invalido = Code59
            Precio_2_Proporcion_4_Invalido = Code60
            Precio_2_Proporcion_5_Invalido = Code61
            Precio_2_Proporcion_6_Invalido = Code62
            Precio_2_Proporcion_7_Invalido = Code63
            Precio_2_Proporcion_8_Invalido = Code64
            Precio_3_Proporcion_8_Invalido = Code65
            Precio_4_Proporcion_8_Invalido = Code66
            Precio_5_Proporcion_8_Invalido = Code67
            Precio_2_Proporcion_9_Invalido = Code68
        End Enum

        ''' <summary>
        ''' The code is kept in the Decimal field _amount and the position in _number. The error
        ''' list starts empty.
        ''' </summary>
        Public Sub New(ByVal CodigoElemento As Long, ByVal Indice As Integer)
            _amount = CodigoElemento
            _number = Indice
            _statuses = New List(Of SalesTree.SalesLine.LineStatus)
        End Sub

        ''' <summary>
        ''' The article code the line checks.
        ''' </summary>
        Public ReadOnly Property CodigoElemento As Long
            Get
                ' Decimal holds every Long value exactly, so CLng gives back the code that was
                ' passed in.
                Return CLng(_amount)
            End Get
        End Property

        ''' <summary>
        ''' Returns the list itself, not a copy, so callers add codes straight to the line's list.
        ''' </summary>
        Public ReadOnly Property ListaErrores As List(Of SalesTree.SalesLine.LineStatus)
            Get
                Return _statuses
            End Get
        End Property
    End Class
End Class

Partial Public Class ArticlesProfileSet
    Implements IResultSet(Of ArticlesProfileSet.ArticlesStatus, ProfileArticlesData),
               IRequestHandler(Of wsOutputGetArticlesOfProfile)

    Private ReadOnly _status As ArticlesProfileSet.ArticlesStatus
    Private ReadOnly _message As String
    Private ReadOnly _data As ProfileArticlesData

    ''' <summary>
    ''' Unlike most sets here there is no Failed member. The refusals 1 to 13 are reused by
    ''' ArticleListSet, which keeps their numbers.
    ''' </summary>
    Public Enum ArticlesStatus As Integer
        Ok = 0
        Perfil_invalido = 1
        Articulo_Inicial_Invalido = 2
        Articulo_Final_Invalido = 3
        Departamento_Inicial_Invalido = 4
        Departamento_Final_Invalido = 5
        Rango_Invalido = 6
        Filtro_Invalido = 7
        Perfil_Sin_Acceso = 8
        Perfil_Sin_Pedidos = 9
        Error_Filtro = 10
        Error_en_base_de_datos = 11
        Error_Tipos_Iva = 12
        Code13 = 13
    End Enum

    ''' <summary>
    ''' A refusal with an optional text. Without one, GetMessage uses the enum name.
    ''' </summary>
    Public Sub New(ByVal status As ArticlesProfileSet.ArticlesStatus, Optional ByVal message As String = "")
        _status = status
        _message = message
    End Sub

    ''' <summary>
    ''' One page of a profile's articles and the total the filter counted before paging.
    ''' </summary>
    Public Sub New(ByVal articles As List(Of LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType), ByVal total As Integer)
        _status = ArticlesStatus.Ok
        _message = ""
        _data = New ProfileArticlesData(articles, total)
    End Sub

    Public Function GetStatus() As ArticlesProfileSet.ArticlesStatus Implements IResultSet(Of ArticlesProfileSet.ArticlesStatus, ProfileArticlesData).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ArticlesProfileSet.ArticlesStatus, ProfileArticlesData).GetMessage
        ' Error_Filtro with no message reads as "Error_Filtro".
        Return If(String.IsNullOrEmpty(_message), _status.ToString(), _message)
    End Function

    Public Function GetData() As ProfileArticlesData Implements IResultSet(Of ArticlesProfileSet.ArticlesStatus, ProfileArticlesData).GetData
        Return _data
    End Function

    ''' <summary>
    ''' Does nothing to the list or the count when no data is held. The error text is written in
    ''' every case.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputGetArticlesOfProfile) Implements IRequestHandler(Of wsOutputGetArticlesOfProfile).FillDocuments
        If _data IsNot Nothing Then
            ' Cast checks each element against ExportProfileArticlesDataType and throws
            ' InvalidCastException at the first one that does not match. ToList enumerates the
            ' sequence once and copies it.
            output.ArticlesListData = _data.Articles.Cast(Of ExportProfileArticlesDataType)().ToList()
            ' The total counted before paging, not the number of articles in the list just
            ' written.
            output.NumberItems = _data.Count
        End If
        output.ErrorMessage = GetErrorText()
    End Sub

    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of wsOutputGetArticlesOfProfile).GetErrorCode
        ' Perfil_Sin_Pedidos gives error code 9, and Ok gives 0.
        Return CType(CInt(_status), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of wsOutputGetArticlesOfProfile).GetErrorText
        ' Empty for Ok, otherwise the message, or the enum name when there is no message.
        If _status = ArticlesStatus.Ok Then Return ""
        Return GetMessage()
    End Function
End Class

Partial Public Class DepartmentSet
    Implements IResultSet(Of DepartmentSet.DepartmentStatus, DepartmentProfileList),
               IRequestHandler(Of wsOutputGetDepartmentListOfProfile),
               IRequestHandler(Of LantaZa.WebLink_ComandosEncriptados_InOut.wsOutputGetDepartmentsPlanningPeluquerias)

    Private ReadOnly _status As DepartmentSet.DepartmentStatus
    Private ReadOnly _message As String
    Private ReadOnly _data As DepartmentProfileList

    ''' <summary>
    ''' Two refusal codes, with no Failed member.
    ''' </summary>
    Public Enum DepartmentStatus As Integer
        Ok = 0
        Code1 = 1
        Code2 = 2
    End Enum

    Public Sub New(ByVal status As DepartmentSet.DepartmentStatus, Optional ByVal message As String = "")
        _status = status
        _message = message
    End Sub

    Public Sub New(ByVal data As DepartmentProfileList)
        _status = DepartmentStatus.Ok
        _message = ""
        _data = data
    End Sub

    Public Function GetStatus() As DepartmentSet.DepartmentStatus Implements IResultSet(Of DepartmentSet.DepartmentStatus, DepartmentProfileList).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of DepartmentSet.DepartmentStatus, DepartmentProfileList).GetMessage
        Return If(String.IsNullOrEmpty(_message), _status.ToString(), _message)
    End Function

    Public Function GetData() As DepartmentProfileList Implements IResultSet(Of DepartmentSet.DepartmentStatus, DepartmentProfileList).GetData
        Return _data
    End Function

    ''' <summary>
    ''' The same department list goes to two output types whose members are named Departamentos and
    ''' Departments.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputGetDepartmentListOfProfile) Implements IRequestHandler(Of wsOutputGetDepartmentListOfProfile).FillDocuments
        If _data IsNot Nothing Then output.Departamentos = _data.Departments
        output.ErrorMessage = GetErrorText()
    End Sub

    ''' <summary>
    ''' The planning output gets the same list object as the profile output.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As LantaZa.WebLink_ComandosEncriptados_InOut.wsOutputGetDepartmentsPlanningPeluquerias) Implements IRequestHandler(Of LantaZa.WebLink_ComandosEncriptados_InOut.wsOutputGetDepartmentsPlanningPeluquerias).FillDocuments
        If _data IsNot Nothing Then output.Departments = _data.Departments
        output.ErrorMessage = GetErrorText()
    End Sub

    ''' <summary>
    ''' One method serves both interfaces. Code2 gives error code 2.
    ''' </summary>
    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of wsOutputGetDepartmentListOfProfile).GetErrorCode, IRequestHandler(Of LantaZa.WebLink_ComandosEncriptados_InOut.wsOutputGetDepartmentsPlanningPeluquerias).GetErrorCode
        Return CType(CInt(_status), ErrorMessages.ErrorCode)
    End Function

    ''' <summary>
    ''' Empty for Ok, otherwise the message, or the enum name when there is no message.
    ''' </summary>
    Public Function GetErrorText() As String Implements IRequestHandler(Of wsOutputGetDepartmentListOfProfile).GetErrorText, IRequestHandler(Of LantaZa.WebLink_ComandosEncriptados_InOut.wsOutputGetDepartmentsPlanningPeluquerias).GetErrorText
        If _status = DepartmentStatus.Ok Then Return ""
        Return GetMessage()
    End Function
End Class

Partial Public Class SupplementsSet
    Implements IResultSet(Of SupplementsSet.SupplementStatus, SupplementList),
               IRequestHandler(Of wsOutputGetSupplementsProfiles)

    Private ReadOnly _status As SupplementsSet.SupplementStatus
    ''' <summary>
    ''' Protected lets derived classes read the data, and ReadOnly means only a constructor can set
    ''' it.
    ''' </summary>
    Protected ReadOnly _data As SupplementList

    Public Enum SupplementStatus As Integer
        Ok = 0
        Code1 = 1
        Code2 = 2
    End Enum

    Public Sub New(ByVal status As SupplementsSet.SupplementStatus)
        _status = status
    End Sub

    Public Sub New(ByVal data As SupplementList)
        _status = SupplementStatus.Ok
        _data = data
    End Sub

    Public Function GetStatus() As SupplementsSet.SupplementStatus Implements IResultSet(Of SupplementsSet.SupplementStatus, SupplementList).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of SupplementsSet.SupplementStatus, SupplementList).GetMessage
        ' Enum name only. This set keeps no message text.
        Return _status.ToString()
    End Function

    Public Function GetData() As SupplementList Implements IResultSet(Of SupplementsSet.SupplementStatus, SupplementList).GetData
        Return _data
    End Function

    Public Sub FillDocuments(ByVal output As wsOutputGetSupplementsProfiles) Implements IRequestHandler(Of wsOutputGetSupplementsProfiles).FillDocuments
        ' ToList copies the supplements into a new list for the output.
        If _data IsNot Nothing Then output.SupplementsProfiles = _data.Supplements.ToList()
        output.ErrorMessage = GetErrorText()
    End Sub

    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of wsOutputGetSupplementsProfiles).GetErrorCode
        ' Code1 gives error code 1.
        Return CType(CInt(_status), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of wsOutputGetSupplementsProfiles).GetErrorText
        If _status = SupplementStatus.Ok Then Return ""
        Return GetMessage()
    End Function
End Class

Partial Public Class PlanningSet
    Implements IResultSet(Of PlanningSet.PlanningStatus, PlanningData)

    ''' <summary>
    ''' Readonly status and data, both fixed at construction.
    ''' </summary>
    Private ReadOnly _status As PlanningSet.PlanningStatus
    Private ReadOnly _data As PlanningData

    Public Enum PlanningStatus As Integer
        Ok = 0
        Code1 = 1
        Code2 = 2
        Code3 = 3
    End Enum

    Public Sub New(ByVal status As PlanningSet.PlanningStatus)
        _status = status
    End Sub

    Public Sub New(ByVal data As PlanningData)
        _status = PlanningStatus.Ok
        _data = data
    End Sub

    Public Function GetStatus() As PlanningSet.PlanningStatus Implements IResultSet(Of PlanningSet.PlanningStatus, PlanningData).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of PlanningSet.PlanningStatus, PlanningData).GetMessage
        ' Enum name only, such as "Code2".
        Return _status.ToString()
    End Function

    Public Function GetData() As PlanningData Implements IResultSet(Of PlanningSet.PlanningStatus, PlanningData).GetData
        Return _data
    End Function
End Class

Partial Public Class ExportNoteSet
    Implements IResultSet(Of ExportNoteSet.ExportNoteStatus, ExportNoteData)

    ''' <summary>
    ''' Not ReadOnly. Only the constructors assign these fields.
    ''' </summary>
    Private _status As ExportNoteSet.ExportNoteStatus
    Private _data As ExportNoteData

    Public Enum ExportNoteStatus As Integer
        Failed = -1
        Ok = 0
        Code1 = 1
        Code2 = 2
        Code3 = 3
        Code4 = 4
        Code5 = 5
        Code6 = 6
        Code7 = 7
    End Enum

    Public Sub New(ByVal status As ExportNoteSet.ExportNoteStatus)
        _status = status
    End Sub

    Public Sub New(ByVal data As ExportNoteData)
        _status = ExportNoteStatus.Ok
        _data = data
    End Sub

    Public Function GetStatus() As ExportNoteSet.ExportNoteStatus Implements IResultSet(Of ExportNoteSet.ExportNoteStatus, ExportNoteData).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ExportNoteSet.ExportNoteStatus, ExportNoteData).GetMessage
        ' Enum name only: Failed gives "Failed".
        Return _status.ToString()
    End Function

    Public Function GetData() As ExportNoteData Implements IResultSet(Of ExportNoteSet.ExportNoteStatus, ExportNoteData).GetData
        Return _data
    End Function
End Class

Partial Public Class ItemSacSet
    Implements IResultSet(Of ItemSacSet.ItemSacStatus, ItemSacData),
               IRequestHandler(Of wsOutputGetItemSAC)

    Private _status As ItemSacSet.ItemSacStatus
    Private _data As ItemSacData

    ''' <summary>
    ''' Disabled is 1 and NotFound is 2. As elsewhere, the number becomes the error code.
    ''' </summary>
    Public Enum ItemSacStatus As Integer
        Ok = 0
        Disabled = 1
        NotFound = 2
        Code3 = 3
        Code4 = 4
        Code5 = 5
    End Enum

    Public Sub New(ByVal status As ItemSacSet.ItemSacStatus)
        _status = status
    End Sub

    Public Sub New(ByVal data As ItemSacData)
        _status = ItemSacStatus.Ok
        _data = data
    End Sub

    Public Function GetStatus() As ItemSacSet.ItemSacStatus Implements IResultSet(Of ItemSacSet.ItemSacStatus, ItemSacData).GetStatus
        Return _status
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ItemSacSet.ItemSacStatus, ItemSacData).GetMessage
        Return _status.ToString()
    End Function

    Public Function GetData() As ItemSacData Implements IResultSet(Of ItemSacSet.ItemSacStatus, ItemSacData).GetData
        Return _data
    End Function

    ''' <summary>
    ''' The article's description and up to three dimensions, each with the texts of its values.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As wsOutputGetItemSAC) Implements IRequestHandler(Of wsOutputGetItemSAC).FillDocuments
        ' With no data, none of the description or dimension members are touched. Only the error
        ' text is written.
        If _data IsNot Nothing Then
            output.Description = _data.Text
            ' The three InfoD members are taken in order D1, D2, D3, so the first dimension fills
            ' InfoD1.
            Dim destinos As SACType() = {output.InfoD1, output.InfoD2, output.InfoD3}
            ' Stops at the shorter of the two counts: five dimensions fill indexes 0 to 2, and
            ' zero dimensions give an upper bound of -1, so the loop does not run.
            For i As Integer = 0 To Math.Min(_data.Dimensions.Count, destinos.Length) - 1
                Dim dimension As SAC_DimensionInfo = _data.Dimensions(i)
                destinos(i).Active = dimension.Active
                ' DValue takes the dimension's Index, not its position in the list.
                destinos(i).DValue = dimension.Index
                destinos(i).DName = dimension.Name
                ' One description per value, in the order of the dimension's Values.
                destinos(i).DText = dimension.Values.Select(Function(v) v.Description).ToList()
            Next
        End If
        output.ErrorMessage = GetErrorText()
    End Sub

    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of wsOutputGetItemSAC).GetErrorCode
        ' NotFound gives error code 2.
        Return CType(CInt(_status), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of wsOutputGetItemSAC).GetErrorText
        If _status = ItemSacStatus.Ok Then Return ""
        Return GetMessage()
    End Function
End Class

Public Class ProfileArticlesData
    ''' <summary>
    ''' An IEnumerable may be lazy, so enumerating it twice can run its source twice. _count is
    ''' stored separately, and nothing here keeps it equal to the sequence length.
    ''' </summary>
    Private _articles As IEnumerable(Of LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType)
    Private _count As Integer

    ''' <summary>
    ''' The sequence is stored as given, not copied.
    ''' </summary>
    Public Sub New(ByVal articles As IEnumerable(Of LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType), ByVal count As Integer)
        _articles = articles
        _count = count
    End Sub

    Public ReadOnly Property Articles As IEnumerable(Of LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType)
        Get
            Return _articles
        End Get
    End Property

    ''' <summary>
    ''' The total passed in, returned unchanged.
    ''' </summary>
    Public ReadOnly Property Count As Integer
        Get
            Return _count
        End Get
    End Property
End Class

Public Class PlanningData
    Private _amount As Decimal
    Private _text As String
    Private _ids As IEnumerable(Of Long)
End Class

Public Class ExportNoteData
    Private _amount As Decimal
    Private _text As String
    Private _supplements As IEnumerable(Of IExportSupplementDataType)
End Class

''' <summary>
''' A step's row count and whether it failed: _value holds the count and _flag the error flag.
''' </summary>
Public Class FlagData
    Private _value As Integer
    Private _flag As Boolean

    ''' <summary>
    ''' A step's count of rows and whether it failed.
    ''' </summary>
    Public Sub New(ByVal numRegistros As Integer, ByVal conError As Boolean)
        _value = numRegistros
        _flag = conError
    End Sub

    Public ReadOnly Property NumRegistros As Integer
        Get
            Return _value
        End Get
    End Property

    Public ReadOnly Property ConError As Boolean
        Get
            Return _flag
        End Get
    End Property
End Class

''' <summary>
''' Holds the SAC answer that ItemSacSet.FillDocuments writes out: a description and a list of
''' dimensions.
''' </summary>
Public Class ItemSacData
    Private _itemId As Long
    Private _dimensions As IList(Of SAC_DimensionInfo)
    Private _text As String

    ''' <summary>
    ''' The dimension list is stored as given, so its length decides how many InfoD members
    ''' FillDocuments fills, up to three.
    ''' </summary>
    Public Sub New(ByVal itemId As Long, ByVal dimensions As IList(Of SAC_DimensionInfo), ByVal text As String)
        _itemId = itemId
        _dimensions = dimensions
        _text = text
    End Sub

    Public ReadOnly Property ItemId As Long
        Get
            Return _itemId
        End Get
    End Property

    Public ReadOnly Property Dimensions As IList(Of SAC_DimensionInfo)
        Get
            Return _dimensions
        End Get
    End Property

    Public ReadOnly Property Text As String
        Get
            Return _text
        End Get
    End Property
End Class

Public Class ArticleListData
    ''' <summary>
    ''' As in ProfileArticlesData, _count is not tied to the length of _articles.
    ''' </summary>
    Private _articles As IEnumerable(Of EccommerceArticleListDataType)
    Private _count As Integer

    ''' <summary>
    ''' Stored as given. ArticleListSet passes the page it receives and the total the search
    ''' counted.
    ''' </summary>
    Public Sub New(ByVal articles As IEnumerable(Of EccommerceArticleListDataType), ByVal count As Integer)
        _articles = articles
        _count = count
    End Sub

    Public ReadOnly Property Articles As IEnumerable(Of EccommerceArticleListDataType)
        Get
            Return _articles
        End Get
    End Property

    ''' <summary>
    ''' This total becomes NumberItems in ArticleListSet.FillDocuments.
    ''' </summary>
    Public ReadOnly Property Count As Integer
        Get
            Return _count
        End Get
    End Property
End Class
