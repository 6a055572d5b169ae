Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_TraspasoHotel: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig_TraspasoHotel
    Inherits Global.System.Data.DataSet

    Private tableConfig_TraspasoHotel As Config_TraspasoHotelDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_TraspasoHotel() As Config_TraspasoHotelDataTable
        Get
            Return Me.tableConfig_TraspasoHotel
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfig_TraspasoHotel = CType(MyBase.Clone,DsConfig_TraspasoHotel)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_TraspasoHotel = CType(MyBase.Tables("Config_TraspasoHotel"),Config_TraspasoHotelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_TraspasoHotel) Is Nothing) Then
                Me.tableConfig_TraspasoHotel.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_TraspasoHotel"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_TraspasoHotel.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_TraspasoHotel = New Config_TraspasoHotelDataTable()
        MyBase.Tables.Add(Me.tableConfig_TraspasoHotel)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_TraspasoHotelRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_TraspasoHotelRowChangeEvent)

    Partial Public Class Config_TraspasoHotelDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_TraspasoHotelRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTipoTraspaso As Global.System.Data.DataColumn

        Private columnRuta As Global.System.Data.DataColumn

        Private columnCodigoServicio As Global.System.Data.DataColumn

        Private columnDescripcionServicio As Global.System.Data.DataColumn

        Private columnCargarBaseTotal As Global.System.Data.DataColumn

        Private columnServidor As Global.System.Data.DataColumn

        Private columnPuerto As Global.System.Data.DataColumn

        Private columnDesglosarBases As Global.System.Data.DataColumn

        Private columnIncluir_NumTicket_EnCargos As Global.System.Data.DataColumn

        Private columnActivatOpcionFicheroHabitaciones As Global.System.Data.DataColumn

        Private columnRutaFicheroHabitaciones As Global.System.Data.DataColumn

        Private columnAvisarPreguntarSiNoExisteFichero As Global.System.Data.DataColumn

        Private columnAvisarPreguntarSiNoExisteHabitacion As Global.System.Data.DataColumn

        Private columnAvisarPreguntarSiFechasNoValidas As Global.System.Data.DataColumn

        Private columnusername As Global.System.Data.DataColumn

        Private columnpassword As Global.System.Data.DataColumn

        Private columnidClient As Global.System.Data.DataColumn

        Private columnidEstablishment As Global.System.Data.DataColumn

        Private columnDefaultProductionArea As Global.System.Data.DataColumn

        Private columnActivarLog As Global.System.Data.DataColumn

        Private columnBrimetia_user As Global.System.Data.DataColumn

        Private columnBrimetia_password As Global.System.Data.DataColumn

        Private columnBrimetia_URL As Global.System.Data.DataColumn

        Private columnBrimetia_chainId As Global.System.Data.DataColumn

        Private columnBrimetia_propertyId As Global.System.Data.DataColumn

        Private columnBrimetia_productId As Global.System.Data.DataColumn

        Private columnBrimetia_productIdname As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_TraspasoHotel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property TipoTraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoTraspaso
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property CodigoServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoServicio
            End Get
        End Property

        Public ReadOnly Property DescripcionServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionServicio
            End Get
        End Property

        Public ReadOnly Property CargarBaseTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargarBaseTotal
            End Get
        End Property

        Public ReadOnly Property ServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidor
            End Get
        End Property

        Public ReadOnly Property PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto
            End Get
        End Property

        Public ReadOnly Property DesglosarBasesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesglosarBases
            End Get
        End Property

        Public ReadOnly Property Incluir_NumTicket_EnCargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncluir_NumTicket_EnCargos
            End Get
        End Property

        Public ReadOnly Property ActivatOpcionFicheroHabitacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivatOpcionFicheroHabitaciones
            End Get
        End Property

        Public ReadOnly Property RutaFicheroHabitacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaFicheroHabitaciones
            End Get
        End Property

        Public ReadOnly Property AvisarPreguntarSiNoExisteFicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisarPreguntarSiNoExisteFichero
            End Get
        End Property

        Public ReadOnly Property AvisarPreguntarSiNoExisteHabitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisarPreguntarSiNoExisteHabitacion
            End Get
        End Property

        Public ReadOnly Property AvisarPreguntarSiFechasNoValidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisarPreguntarSiFechasNoValidas
            End Get
        End Property

        Public ReadOnly Property usernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusername
            End Get
        End Property

        Public ReadOnly Property passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassword
            End Get
        End Property

        Public ReadOnly Property idClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidClient
            End Get
        End Property

        Public ReadOnly Property idEstablishmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidEstablishment
            End Get
        End Property

        Public ReadOnly Property DefaultProductionAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultProductionArea
            End Get
        End Property

        Public ReadOnly Property ActivarLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarLog
            End Get
        End Property

        Public ReadOnly Property Brimetia_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrimetia_user
            End Get
        End Property

        Public ReadOnly Property Brimetia_passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrimetia_password
            End Get
        End Property

        Public ReadOnly Property Brimetia_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrimetia_URL
            End Get
        End Property

        Public ReadOnly Property Brimetia_chainIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrimetia_chainId
            End Get
        End Property

        Public ReadOnly Property Brimetia_propertyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrimetia_propertyId
            End Get
        End Property

        Public ReadOnly Property Brimetia_productIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrimetia_productId
            End Get
        End Property

        Public ReadOnly Property Brimetia_productIdnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrimetia_productIdname
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_TraspasoHotelRow
            Get
                Return CType(Me.Rows(index),Config_TraspasoHotelRow)
            End Get
        End Property

        Public Event Config_TraspasoHotelRowChanging As Config_TraspasoHotelRowChangeEventHandler

        Public Event Config_TraspasoHotelRowChanged As Config_TraspasoHotelRowChangeEventHandler

        Public Event Config_TraspasoHotelRowDeleting As Config_TraspasoHotelRowChangeEventHandler

        Public Event Config_TraspasoHotelRowDeleted As Config_TraspasoHotelRowChangeEventHandler

        Public Overloads Sub AddConfig_TraspasoHotelRow(ByVal row As Config_TraspasoHotelRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_TraspasoHotelRow(ByVal Terminal As Decimal, ByVal TipoTraspaso As Decimal, ByVal Ruta As String, ByVal CodigoServicio As String, ByVal DescripcionServicio As String, ByVal CargarBaseTotal As Decimal, ByVal Servidor As String, ByVal Puerto As Decimal, ByVal DesglosarBases As Boolean, ByVal Incluir_NumTicket_EnCargos As Boolean, ByVal ActivatOpcionFicheroHabitaciones As Boolean, ByVal RutaFicheroHabitaciones As String, ByVal AvisarPreguntarSiNoExisteFichero As Boolean, ByVal AvisarPreguntarSiNoExisteHabitacion As Boolean, ByVal AvisarPreguntarSiFechasNoValidas As Boolean, ByVal username As String, ByVal password As String, ByVal idClient As String, ByVal idEstablishment As String, ByVal DefaultProductionArea As String, ByVal ActivarLog As Boolean, ByVal Brimetia_user As String, ByVal Brimetia_password As String, ByVal Brimetia_URL As String, ByVal Brimetia_chainId As Decimal, ByVal Brimetia_propertyId As Decimal, ByVal Brimetia_productId As Decimal, ByVal Brimetia_productIdname As String) As Config_TraspasoHotelRow
            Dim rowConfig_TraspasoHotelRow As Config_TraspasoHotelRow = CType(Me.NewRow,Config_TraspasoHotelRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, TipoTraspaso, Ruta, CodigoServicio, DescripcionServicio, CargarBaseTotal, Servidor, Puerto, DesglosarBases, Incluir_NumTicket_EnCargos, ActivatOpcionFicheroHabitaciones, RutaFicheroHabitaciones, AvisarPreguntarSiNoExisteFichero, AvisarPreguntarSiNoExisteHabitacion, AvisarPreguntarSiFechasNoValidas, username, password, idClient, idEstablishment, DefaultProductionArea, ActivarLog, Brimetia_user, Brimetia_password, Brimetia_URL, Brimetia_chainId, Brimetia_propertyId, Brimetia_productId, Brimetia_productIdname}
            rowConfig_TraspasoHotelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_TraspasoHotelRow)
            Return rowConfig_TraspasoHotelRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_TraspasoHotelRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_TraspasoHotelRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_TraspasoHotelDataTable = CType(MyBase.Clone,Config_TraspasoHotelDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_TraspasoHotelDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTipoTraspaso = MyBase.Columns("TipoTraspaso")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnCodigoServicio = MyBase.Columns("CodigoServicio")
            Me.columnDescripcionServicio = MyBase.Columns("DescripcionServicio")
            Me.columnCargarBaseTotal = MyBase.Columns("CargarBaseTotal")
            Me.columnServidor = MyBase.Columns("Servidor")
            Me.columnPuerto = MyBase.Columns("Puerto")
            Me.columnDesglosarBases = MyBase.Columns("DesglosarBases")
            Me.columnIncluir_NumTicket_EnCargos = MyBase.Columns("Incluir_NumTicket_EnCargos")
            Me.columnActivatOpcionFicheroHabitaciones = MyBase.Columns("ActivatOpcionFicheroHabitaciones")
            Me.columnRutaFicheroHabitaciones = MyBase.Columns("RutaFicheroHabitaciones")
            Me.columnAvisarPreguntarSiNoExisteFichero = MyBase.Columns("AvisarPreguntarSiNoExisteFichero")
            Me.columnAvisarPreguntarSiNoExisteHabitacion = MyBase.Columns("AvisarPreguntarSiNoExisteHabitacion")
            Me.columnAvisarPreguntarSiFechasNoValidas = MyBase.Columns("AvisarPreguntarSiFechasNoValidas")
            Me.columnusername = MyBase.Columns("username")
            Me.columnpassword = MyBase.Columns("password")
            Me.columnidClient = MyBase.Columns("idClient")
            Me.columnidEstablishment = MyBase.Columns("idEstablishment")
            Me.columnDefaultProductionArea = MyBase.Columns("DefaultProductionArea")
            Me.columnActivarLog = MyBase.Columns("ActivarLog")
            Me.columnBrimetia_user = MyBase.Columns("Brimetia_user")
            Me.columnBrimetia_password = MyBase.Columns("Brimetia_password")
            Me.columnBrimetia_URL = MyBase.Columns("Brimetia_URL")
            Me.columnBrimetia_chainId = MyBase.Columns("Brimetia_chainId")
            Me.columnBrimetia_propertyId = MyBase.Columns("Brimetia_propertyId")
            Me.columnBrimetia_productId = MyBase.Columns("Brimetia_productId")
            Me.columnBrimetia_productIdname = MyBase.Columns("Brimetia_productIdname")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTipoTraspaso = New Global.System.Data.DataColumn("TipoTraspaso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoTraspaso)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnCodigoServicio = New Global.System.Data.DataColumn("CodigoServicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoServicio)
            Me.columnDescripcionServicio = New Global.System.Data.DataColumn("DescripcionServicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionServicio)
            Me.columnCargarBaseTotal = New Global.System.Data.DataColumn("CargarBaseTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargarBaseTotal)
            Me.columnServidor = New Global.System.Data.DataColumn("Servidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidor)
            Me.columnPuerto = New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto)
            Me.columnDesglosarBases = New Global.System.Data.DataColumn("DesglosarBases", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesglosarBases)
            Me.columnIncluir_NumTicket_EnCargos = New Global.System.Data.DataColumn("Incluir_NumTicket_EnCargos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncluir_NumTicket_EnCargos)
            Me.columnActivatOpcionFicheroHabitaciones = New Global.System.Data.DataColumn("ActivatOpcionFicheroHabitaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivatOpcionFicheroHabitaciones)
            Me.columnRutaFicheroHabitaciones = New Global.System.Data.DataColumn("RutaFicheroHabitaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaFicheroHabitaciones)
            Me.columnAvisarPreguntarSiNoExisteFichero = New Global.System.Data.DataColumn("AvisarPreguntarSiNoExisteFichero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisarPreguntarSiNoExisteFichero)
            Me.columnAvisarPreguntarSiNoExisteHabitacion = New Global.System.Data.DataColumn("AvisarPreguntarSiNoExisteHabitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisarPreguntarSiNoExisteHabitacion)
            Me.columnAvisarPreguntarSiFechasNoValidas = New Global.System.Data.DataColumn("AvisarPreguntarSiFechasNoValidas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisarPreguntarSiFechasNoValidas)
            Me.columnusername = New Global.System.Data.DataColumn("username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.columnidClient = New Global.System.Data.DataColumn("idClient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidClient)
            Me.columnidEstablishment = New Global.System.Data.DataColumn("idEstablishment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidEstablishment)
            Me.columnDefaultProductionArea = New Global.System.Data.DataColumn("DefaultProductionArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultProductionArea)
            Me.columnActivarLog = New Global.System.Data.DataColumn("ActivarLog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarLog)
            Me.columnBrimetia_user = New Global.System.Data.DataColumn("Brimetia_user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrimetia_user)
            Me.columnBrimetia_password = New Global.System.Data.DataColumn("Brimetia_password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrimetia_password)
            Me.columnBrimetia_URL = New Global.System.Data.DataColumn("Brimetia_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrimetia_URL)
            Me.columnBrimetia_chainId = New Global.System.Data.DataColumn("Brimetia_chainId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrimetia_chainId)
            Me.columnBrimetia_propertyId = New Global.System.Data.DataColumn("Brimetia_propertyId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrimetia_propertyId)
            Me.columnBrimetia_productId = New Global.System.Data.DataColumn("Brimetia_productId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrimetia_productId)
            Me.columnBrimetia_productIdname = New Global.System.Data.DataColumn("Brimetia_productIdname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrimetia_productIdname)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_TraspasoHotelRow() As Config_TraspasoHotelRow
            Return CType(Me.NewRow,Config_TraspasoHotelRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_TraspasoHotelRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_TraspasoHotelRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_TraspasoHotelRowChanged(Me, New Config_TraspasoHotelRowChangeEvent(CType(e.Row,Config_TraspasoHotelRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_TraspasoHotelRowChanging(Me, New Config_TraspasoHotelRowChangeEvent(CType(e.Row,Config_TraspasoHotelRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_TraspasoHotelRowDeleted(Me, New Config_TraspasoHotelRowChangeEvent(CType(e.Row,Config_TraspasoHotelRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_TraspasoHotelRowDeleting(Me, New Config_TraspasoHotelRowChangeEvent(CType(e.Row,Config_TraspasoHotelRow), e.Action))
        End Sub

        Public Sub RemoveConfig_TraspasoHotelRow(ByVal row As Config_TraspasoHotelRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_TraspasoHotelRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_TraspasoHotel As Config_TraspasoHotelDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_TraspasoHotel = CType(Me.Table,Config_TraspasoHotelDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.TerminalColumn) = value
            End Set
        End Property

        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.RutaColumn) = value
            End Set
        End Property

        Public Property Servidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.ServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Servidor' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.ServidorColumn) = value
            End Set
        End Property

        Public Property Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.PuertoColumn) = value
            End Set
        End Property

        Public Property Incluir_NumTicket_EnCargos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.Incluir_NumTicket_EnCargosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Incluir_NumTicket_EnCargos' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.Incluir_NumTicket_EnCargosColumn) = value
            End Set
        End Property

        Public Property ActivatOpcionFicheroHabitaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.ActivatOpcionFicheroHabitacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivatOpcionFicheroHabitaciones' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.ActivatOpcionFicheroHabitacionesColumn) = value
            End Set
        End Property

        Public Property RutaFicheroHabitaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.RutaFicheroHabitacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaFicheroHabitaciones' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.RutaFicheroHabitacionesColumn) = value
            End Set
        End Property

        Public Property AvisarPreguntarSiNoExisteFichero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.AvisarPreguntarSiNoExisteFicheroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisarPreguntarSiNoExisteFichero' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.AvisarPreguntarSiNoExisteFicheroColumn) = value
            End Set
        End Property

        Public Property AvisarPreguntarSiNoExisteHabitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.AvisarPreguntarSiNoExisteHabitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisarPreguntarSiNoExisteHabitacion' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.AvisarPreguntarSiNoExisteHabitacionColumn) = value
            End Set
        End Property

        Public Property AvisarPreguntarSiFechasNoValidas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.AvisarPreguntarSiFechasNoValidasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisarPreguntarSiFechasNoValidas' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.AvisarPreguntarSiFechasNoValidasColumn) = value
            End Set
        End Property

        Public Property username() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.usernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.usernameColumn) = value
            End Set
        End Property

        Public Property password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'password' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.passwordColumn) = value
            End Set
        End Property

        Public Property idClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.idClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idClient' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.idClientColumn) = value
            End Set
        End Property

        Public Property idEstablishment() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.idEstablishmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idEstablishment' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.idEstablishmentColumn) = value
            End Set
        End Property

        Public Property DefaultProductionArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.DefaultProductionAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultProductionArea' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.DefaultProductionAreaColumn) = value
            End Set
        End Property

        Public Property ActivarLog() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.ActivarLogColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarLog' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.ActivarLogColumn) = value
            End Set
        End Property

        Public Property Brimetia_user() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.Brimetia_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brimetia_user' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.Brimetia_userColumn) = value
            End Set
        End Property

        Public Property Brimetia_password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.Brimetia_passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brimetia_password' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.Brimetia_passwordColumn) = value
            End Set
        End Property

        Public Property Brimetia_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.Brimetia_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brimetia_URL' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.Brimetia_URLColumn) = value
            End Set
        End Property

        Public Property Brimetia_chainId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.Brimetia_chainIdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brimetia_chainId' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.Brimetia_chainIdColumn) = value
            End Set
        End Property

        Public Property Brimetia_propertyId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.Brimetia_propertyIdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brimetia_propertyId' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.Brimetia_propertyIdColumn) = value
            End Set
        End Property

        Public Property Brimetia_productId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.Brimetia_productIdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brimetia_productId' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.Brimetia_productIdColumn) = value
            End Set
        End Property

        Public Property Brimetia_productIdname() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_TraspasoHotel.Brimetia_productIdnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brimetia_productIdname' in table 'Config_TraspasoHotel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_TraspasoHotel.Brimetia_productIdnameColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_TraspasoHotel.TerminalColumn)
        End Function
    End Class

    Public Class Config_TraspasoHotelRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_TraspasoHotelRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_TraspasoHotelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_TraspasoHotelRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
