Option Strict Off
Option Explicit On

' Typed DataSet DsConfigWebService: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigWebService
    Inherits Global.System.Data.DataSet

    Private tableConfig_WebService_Comandos As Config_WebService_ComandosDataTable

    Private tableConfig_WebService_Servidores As Config_WebService_ServidoresDataTable

    Private tableConfig_WebService_Usuarios As Config_WebService_UsuariosDataTable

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
    Public ReadOnly Property Config_WebService_Comandos() As Config_WebService_ComandosDataTable
        Get
            Return Me.tableConfig_WebService_Comandos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_WebService_Servidores() As Config_WebService_ServidoresDataTable
        Get
            Return Me.tableConfig_WebService_Servidores
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_WebService_Usuarios() As Config_WebService_UsuariosDataTable
        Get
            Return Me.tableConfig_WebService_Usuarios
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
        Dim cln As DsConfigWebService = CType(MyBase.Clone,DsConfigWebService)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_WebService_Comandos = CType(MyBase.Tables("Config_WebService_Comandos"),Config_WebService_ComandosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_WebService_Comandos) Is Nothing) Then
                Me.tableConfig_WebService_Comandos.InitVars
            End If
        End If
        Me.tableConfig_WebService_Servidores = CType(MyBase.Tables("Config_WebService_Servidores"),Config_WebService_ServidoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_WebService_Servidores) Is Nothing) Then
                Me.tableConfig_WebService_Servidores.InitVars
            End If
        End If
        Me.tableConfig_WebService_Usuarios = CType(MyBase.Tables("Config_WebService_Usuarios"),Config_WebService_UsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_WebService_Usuarios) Is Nothing) Then
                Me.tableConfig_WebService_Usuarios.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigWebService"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigWebService.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_WebService_Comandos = New Config_WebService_ComandosDataTable()
        MyBase.Tables.Add(Me.tableConfig_WebService_Comandos)
        Me.tableConfig_WebService_Servidores = New Config_WebService_ServidoresDataTable()
        MyBase.Tables.Add(Me.tableConfig_WebService_Servidores)
        Me.tableConfig_WebService_Usuarios = New Config_WebService_UsuariosDataTable()
        MyBase.Tables.Add(Me.tableConfig_WebService_Usuarios)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_WebService_ComandosRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_WebService_ComandosRowChangeEvent)

    Public Delegate Sub Config_WebService_ServidoresRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_WebService_ServidoresRowChangeEvent)

    Public Delegate Sub Config_WebService_UsuariosRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_WebService_UsuariosRowChangeEvent)

    Partial Public Class Config_WebService_ComandosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_WebService_ComandosRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLineaServidor As Global.System.Data.DataColumn

        Private columnLineaUsuario As Global.System.Data.DataColumn

        Private columnLineaComando As Global.System.Data.DataColumn

        Private columnComando As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_WebService_Comandos"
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

        Public ReadOnly Property LineaServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaServidor
            End Get
        End Property

        Public ReadOnly Property LineaUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaUsuario
            End Get
        End Property

        Public ReadOnly Property LineaComandoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaComando
            End Get
        End Property

        Public ReadOnly Property ComandoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComando
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_WebService_ComandosRow
            Get
                Return CType(Me.Rows(index),Config_WebService_ComandosRow)
            End Get
        End Property

        Public Event Config_WebService_ComandosRowChanging As Config_WebService_ComandosRowChangeEventHandler

        Public Event Config_WebService_ComandosRowChanged As Config_WebService_ComandosRowChangeEventHandler

        Public Event Config_WebService_ComandosRowDeleting As Config_WebService_ComandosRowChangeEventHandler

        Public Event Config_WebService_ComandosRowDeleted As Config_WebService_ComandosRowChangeEventHandler

        Public Overloads Sub AddConfig_WebService_ComandosRow(ByVal row As Config_WebService_ComandosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_WebService_ComandosRow(ByVal Terminal As Decimal, ByVal LineaServidor As Decimal, ByVal LineaUsuario As Decimal, ByVal LineaComando As Decimal, ByVal Comando As String) As Config_WebService_ComandosRow
            Dim rowConfig_WebService_ComandosRow As Config_WebService_ComandosRow = CType(Me.NewRow,Config_WebService_ComandosRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, LineaServidor, LineaUsuario, LineaComando, Comando}
            rowConfig_WebService_ComandosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_WebService_ComandosRow)
            Return rowConfig_WebService_ComandosRow
        End Function

        Public Function FindByLineaComandoLineaServidorLineaUsuarioTerminal(ByVal LineaComando As Decimal, ByVal LineaServidor As Decimal, ByVal LineaUsuario As Decimal, ByVal Terminal As Decimal) As Config_WebService_ComandosRow
            Return CType(Me.Rows.Find(New Object() {LineaComando, LineaServidor, LineaUsuario, Terminal}),Config_WebService_ComandosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_WebService_ComandosDataTable = CType(MyBase.Clone,Config_WebService_ComandosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_WebService_ComandosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLineaServidor = MyBase.Columns("LineaServidor")
            Me.columnLineaUsuario = MyBase.Columns("LineaUsuario")
            Me.columnLineaComando = MyBase.Columns("LineaComando")
            Me.columnComando = MyBase.Columns("Comando")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLineaServidor = New Global.System.Data.DataColumn("LineaServidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaServidor)
            Me.columnLineaUsuario = New Global.System.Data.DataColumn("LineaUsuario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaUsuario)
            Me.columnLineaComando = New Global.System.Data.DataColumn("LineaComando", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaComando)
            Me.columnComando = New Global.System.Data.DataColumn("Comando", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComando)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLineaComando, Me.columnLineaServidor, Me.columnLineaUsuario, Me.columnTerminal}, true))
            Me.columnLineaComando.AllowDBNull = false
            Me.columnLineaServidor.AllowDBNull = false
            Me.columnLineaUsuario.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_WebService_ComandosRow() As Config_WebService_ComandosRow
            Return CType(Me.NewRow,Config_WebService_ComandosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_WebService_ComandosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_WebService_ComandosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_WebService_ComandosRowChanged(Me, New Config_WebService_ComandosRowChangeEvent(CType(e.Row,Config_WebService_ComandosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_WebService_ComandosRowChanging(Me, New Config_WebService_ComandosRowChangeEvent(CType(e.Row,Config_WebService_ComandosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_WebService_ComandosRowDeleted(Me, New Config_WebService_ComandosRowChangeEvent(CType(e.Row,Config_WebService_ComandosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_WebService_ComandosRowDeleting(Me, New Config_WebService_ComandosRowChangeEvent(CType(e.Row,Config_WebService_ComandosRow), e.Action))
        End Sub

        Public Sub RemoveConfig_WebService_ComandosRow(ByVal row As Config_WebService_ComandosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_WebService_ComandosRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_WebService_Comandos As Config_WebService_ComandosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_WebService_Comandos = CType(Me.Table,Config_WebService_ComandosDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Comandos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_WebService_Comandos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Comandos.TerminalColumn) = value
            End Set
        End Property

        Public Property LineaServidor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Comandos.LineaServidorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaServidor' in table 'Config_WebService_Comandos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Comandos.LineaServidorColumn) = value
            End Set
        End Property

        Public Property Comando() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Comandos.ComandoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comando' in table 'Config_WebService_Comandos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Comandos.ComandoColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_WebService_Comandos.TerminalColumn)
        End Function
    End Class

    Public Class Config_WebService_ComandosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_WebService_ComandosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_WebService_ComandosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_WebService_ComandosRow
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

    Partial Public Class Config_WebService_ServidoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_WebService_ServidoresRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLineaServidor As Global.System.Data.DataColumn

        Private columnActivo As Global.System.Data.DataColumn

        Private columnTipoServicio As Global.System.Data.DataColumn

        Private columnListeningIP As Global.System.Data.DataColumn

        Private columnListeningPort As Global.System.Data.DataColumn

        Private columnConexionSegura As Global.System.Data.DataColumn

        Private columnCertificateStore As Global.System.Data.DataColumn

        Private columnCertificatePath As Global.System.Data.DataColumn

        Private columnCertificatePassword As Global.System.Data.DataColumn

        Private columnCertificateDomain As Global.System.Data.DataColumn

        Private columnAccesoEncriptado As Global.System.Data.DataColumn

        Private columnUsarPassword As Global.System.Data.DataColumn

        Private columnClaveEncriptacion As Global.System.Data.DataColumn

        Private columnMensajeComandaAceptada As Global.System.Data.DataColumn

        Private columnAudiencia As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_WebService_Servidores"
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

        Public ReadOnly Property LineaServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaServidor
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property TipoServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoServicio
            End Get
        End Property

        Public ReadOnly Property ListeningIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListeningIP
            End Get
        End Property

        Public ReadOnly Property ListeningPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListeningPort
            End Get
        End Property

        Public ReadOnly Property ConexionSeguraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexionSegura
            End Get
        End Property

        Public ReadOnly Property CertificateStoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateStore
            End Get
        End Property

        Public ReadOnly Property CertificatePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificatePath
            End Get
        End Property

        Public ReadOnly Property CertificatePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificatePassword
            End Get
        End Property

        Public ReadOnly Property CertificateDomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateDomain
            End Get
        End Property

        Public ReadOnly Property AccesoEncriptadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccesoEncriptado
            End Get
        End Property

        Public ReadOnly Property UsarPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsarPassword
            End Get
        End Property

        Public ReadOnly Property ClaveEncriptacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveEncriptacion
            End Get
        End Property

        Public ReadOnly Property MensajeComandaAceptadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensajeComandaAceptada
            End Get
        End Property

        Public ReadOnly Property AudienciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAudiencia
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_WebService_ServidoresRow
            Get
                Return CType(Me.Rows(index),Config_WebService_ServidoresRow)
            End Get
        End Property

        Public Event Config_WebService_ServidoresRowChanging As Config_WebService_ServidoresRowChangeEventHandler

        Public Event Config_WebService_ServidoresRowChanged As Config_WebService_ServidoresRowChangeEventHandler

        Public Event Config_WebService_ServidoresRowDeleting As Config_WebService_ServidoresRowChangeEventHandler

        Public Event Config_WebService_ServidoresRowDeleted As Config_WebService_ServidoresRowChangeEventHandler

        Public Overloads Sub AddConfig_WebService_ServidoresRow(ByVal row As Config_WebService_ServidoresRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_WebService_ServidoresRow(ByVal Terminal As Decimal, ByVal LineaServidor As Decimal, ByVal Activo As Boolean, ByVal TipoServicio As Decimal, ByVal ListeningIP As String, ByVal ListeningPort As Decimal, ByVal ConexionSegura As Boolean, ByVal CertificateStore As Boolean, ByVal CertificatePath As String, ByVal CertificatePassword As String, ByVal CertificateDomain As String, ByVal AccesoEncriptado As Boolean, ByVal UsarPassword As Boolean, ByVal ClaveEncriptacion As String, ByVal MensajeComandaAceptada As Boolean, ByVal Audiencia As String) As Config_WebService_ServidoresRow
            Dim rowConfig_WebService_ServidoresRow As Config_WebService_ServidoresRow = CType(Me.NewRow,Config_WebService_ServidoresRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, LineaServidor, Activo, TipoServicio, ListeningIP, ListeningPort, ConexionSegura, CertificateStore, CertificatePath, CertificatePassword, CertificateDomain, AccesoEncriptado, UsarPassword, ClaveEncriptacion, MensajeComandaAceptada, Audiencia}
            rowConfig_WebService_ServidoresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_WebService_ServidoresRow)
            Return rowConfig_WebService_ServidoresRow
        End Function

        Public Function FindByLineaServidorTerminal(ByVal LineaServidor As Decimal, ByVal Terminal As Decimal) As Config_WebService_ServidoresRow
            Return CType(Me.Rows.Find(New Object() {LineaServidor, Terminal}),Config_WebService_ServidoresRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_WebService_ServidoresDataTable = CType(MyBase.Clone,Config_WebService_ServidoresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_WebService_ServidoresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLineaServidor = MyBase.Columns("LineaServidor")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnTipoServicio = MyBase.Columns("TipoServicio")
            Me.columnListeningIP = MyBase.Columns("ListeningIP")
            Me.columnListeningPort = MyBase.Columns("ListeningPort")
            Me.columnConexionSegura = MyBase.Columns("ConexionSegura")
            Me.columnCertificateStore = MyBase.Columns("CertificateStore")
            Me.columnCertificatePath = MyBase.Columns("CertificatePath")
            Me.columnCertificatePassword = MyBase.Columns("CertificatePassword")
            Me.columnCertificateDomain = MyBase.Columns("CertificateDomain")
            Me.columnAccesoEncriptado = MyBase.Columns("AccesoEncriptado")
            Me.columnUsarPassword = MyBase.Columns("UsarPassword")
            Me.columnClaveEncriptacion = MyBase.Columns("ClaveEncriptacion")
            Me.columnMensajeComandaAceptada = MyBase.Columns("MensajeComandaAceptada")
            Me.columnAudiencia = MyBase.Columns("Audiencia")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLineaServidor = New Global.System.Data.DataColumn("LineaServidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaServidor)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnTipoServicio = New Global.System.Data.DataColumn("TipoServicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoServicio)
            Me.columnListeningIP = New Global.System.Data.DataColumn("ListeningIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListeningIP)
            Me.columnListeningPort = New Global.System.Data.DataColumn("ListeningPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListeningPort)
            Me.columnConexionSegura = New Global.System.Data.DataColumn("ConexionSegura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexionSegura)
            Me.columnCertificateStore = New Global.System.Data.DataColumn("CertificateStore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateStore)
            Me.columnCertificatePath = New Global.System.Data.DataColumn("CertificatePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificatePath)
            Me.columnCertificatePassword = New Global.System.Data.DataColumn("CertificatePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificatePassword)
            Me.columnCertificateDomain = New Global.System.Data.DataColumn("CertificateDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateDomain)
            Me.columnAccesoEncriptado = New Global.System.Data.DataColumn("AccesoEncriptado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccesoEncriptado)
            Me.columnUsarPassword = New Global.System.Data.DataColumn("UsarPassword", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsarPassword)
            Me.columnClaveEncriptacion = New Global.System.Data.DataColumn("ClaveEncriptacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveEncriptacion)
            Me.columnMensajeComandaAceptada = New Global.System.Data.DataColumn("MensajeComandaAceptada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensajeComandaAceptada)
            Me.columnAudiencia = New Global.System.Data.DataColumn("Audiencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAudiencia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLineaServidor, Me.columnTerminal}, true))
            Me.columnLineaServidor.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_WebService_ServidoresRow() As Config_WebService_ServidoresRow
            Return CType(Me.NewRow,Config_WebService_ServidoresRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_WebService_ServidoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_WebService_ServidoresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_WebService_ServidoresRowChanged(Me, New Config_WebService_ServidoresRowChangeEvent(CType(e.Row,Config_WebService_ServidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_WebService_ServidoresRowChanging(Me, New Config_WebService_ServidoresRowChangeEvent(CType(e.Row,Config_WebService_ServidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_WebService_ServidoresRowDeleted(Me, New Config_WebService_ServidoresRowChangeEvent(CType(e.Row,Config_WebService_ServidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_WebService_ServidoresRowDeleting(Me, New Config_WebService_ServidoresRowChangeEvent(CType(e.Row,Config_WebService_ServidoresRow), e.Action))
        End Sub

        Public Sub RemoveConfig_WebService_ServidoresRow(ByVal row As Config_WebService_ServidoresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_WebService_ServidoresRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_WebService_Servidores As Config_WebService_ServidoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_WebService_Servidores = CType(Me.Table,Config_WebService_ServidoresDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.TerminalColumn) = value
            End Set
        End Property

        Public Property LineaServidor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.LineaServidorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaServidor' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.LineaServidorColumn) = value
            End Set
        End Property

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.ActivoColumn) = value
            End Set
        End Property

        Public Property TipoServicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.TipoServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoServicio' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.TipoServicioColumn) = value
            End Set
        End Property

        Public Property ListeningIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.ListeningIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListeningIP' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.ListeningIPColumn) = value
            End Set
        End Property

        Public Property ListeningPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.ListeningPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListeningPort' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.ListeningPortColumn) = value
            End Set
        End Property

        Public Property ConexionSegura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.ConexionSeguraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConexionSegura' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.ConexionSeguraColumn) = value
            End Set
        End Property

        Public Property CertificateStore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.CertificateStoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificateStore' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.CertificateStoreColumn) = value
            End Set
        End Property

        Public Property CertificatePath() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.CertificatePathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificatePath' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.CertificatePathColumn) = value
            End Set
        End Property

        Public Property CertificatePassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.CertificatePasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificatePassword' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.CertificatePasswordColumn) = value
            End Set
        End Property

        Public Property UsarPassword() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.UsarPasswordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsarPassword' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.UsarPasswordColumn) = value
            End Set
        End Property

        Public Property ClaveEncriptacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.ClaveEncriptacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaveEncriptacion' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.ClaveEncriptacionColumn) = value
            End Set
        End Property

        Public Property MensajeComandaAceptada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.MensajeComandaAceptadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MensajeComandaAceptada' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.MensajeComandaAceptadaColumn) = value
            End Set
        End Property

        Public Property Audiencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Servidores.AudienciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Audiencia' in table 'Config_WebService_Servidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Servidores.AudienciaColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_WebService_Servidores.TerminalColumn)
        End Function
    End Class

    Public Class Config_WebService_ServidoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_WebService_ServidoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_WebService_ServidoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_WebService_ServidoresRow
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

    Partial Public Class Config_WebService_UsuariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_WebService_UsuariosRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLineaServidor As Global.System.Data.DataColumn

        Private columnLineaUsuario As Global.System.Data.DataColumn

        Private columnLogin As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnConControlEmpleado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_WebService_Usuarios"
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

        Public ReadOnly Property LineaServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaServidor
            End Get
        End Property

        Public ReadOnly Property LineaUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaUsuario
            End Get
        End Property

        Public ReadOnly Property LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogin
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property ConControlEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConControlEmpleado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_WebService_UsuariosRow
            Get
                Return CType(Me.Rows(index),Config_WebService_UsuariosRow)
            End Get
        End Property

        Public Event Config_WebService_UsuariosRowChanging As Config_WebService_UsuariosRowChangeEventHandler

        Public Event Config_WebService_UsuariosRowChanged As Config_WebService_UsuariosRowChangeEventHandler

        Public Event Config_WebService_UsuariosRowDeleting As Config_WebService_UsuariosRowChangeEventHandler

        Public Event Config_WebService_UsuariosRowDeleted As Config_WebService_UsuariosRowChangeEventHandler

        Public Overloads Sub AddConfig_WebService_UsuariosRow(ByVal row As Config_WebService_UsuariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_WebService_UsuariosRow(ByVal Terminal As Decimal, ByVal LineaServidor As Decimal, ByVal LineaUsuario As Decimal, ByVal Login As String, ByVal Password As String, ByVal ConControlEmpleado As Boolean) As Config_WebService_UsuariosRow
            Dim rowConfig_WebService_UsuariosRow As Config_WebService_UsuariosRow = CType(Me.NewRow,Config_WebService_UsuariosRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, LineaServidor, LineaUsuario, Login, Password, ConControlEmpleado}
            rowConfig_WebService_UsuariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_WebService_UsuariosRow)
            Return rowConfig_WebService_UsuariosRow
        End Function

        Public Function FindByLineaServidorLineaUsuarioTerminal(ByVal LineaServidor As Decimal, ByVal LineaUsuario As Decimal, ByVal Terminal As Decimal) As Config_WebService_UsuariosRow
            Return CType(Me.Rows.Find(New Object() {LineaServidor, LineaUsuario, Terminal}),Config_WebService_UsuariosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_WebService_UsuariosDataTable = CType(MyBase.Clone,Config_WebService_UsuariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_WebService_UsuariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLineaServidor = MyBase.Columns("LineaServidor")
            Me.columnLineaUsuario = MyBase.Columns("LineaUsuario")
            Me.columnLogin = MyBase.Columns("Login")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnConControlEmpleado = MyBase.Columns("ConControlEmpleado")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLineaServidor = New Global.System.Data.DataColumn("LineaServidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaServidor)
            Me.columnLineaUsuario = New Global.System.Data.DataColumn("LineaUsuario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaUsuario)
            Me.columnLogin = New Global.System.Data.DataColumn("Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnConControlEmpleado = New Global.System.Data.DataColumn("ConControlEmpleado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConControlEmpleado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLineaServidor, Me.columnLineaUsuario, Me.columnTerminal}, true))
            Me.columnLineaServidor.AllowDBNull = false
            Me.columnLineaUsuario.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_WebService_UsuariosRow() As Config_WebService_UsuariosRow
            Return CType(Me.NewRow,Config_WebService_UsuariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_WebService_UsuariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_WebService_UsuariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_WebService_UsuariosRowChanged(Me, New Config_WebService_UsuariosRowChangeEvent(CType(e.Row,Config_WebService_UsuariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_WebService_UsuariosRowChanging(Me, New Config_WebService_UsuariosRowChangeEvent(CType(e.Row,Config_WebService_UsuariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_WebService_UsuariosRowDeleted(Me, New Config_WebService_UsuariosRowChangeEvent(CType(e.Row,Config_WebService_UsuariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_WebService_UsuariosRowDeleting(Me, New Config_WebService_UsuariosRowChangeEvent(CType(e.Row,Config_WebService_UsuariosRow), e.Action))
        End Sub

        Public Sub RemoveConfig_WebService_UsuariosRow(ByVal row As Config_WebService_UsuariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_WebService_UsuariosRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_WebService_Usuarios As Config_WebService_UsuariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_WebService_Usuarios = CType(Me.Table,Config_WebService_UsuariosDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Usuarios.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_WebService_Usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Usuarios.TerminalColumn) = value
            End Set
        End Property

        Public Property LineaServidor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Usuarios.LineaServidorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaServidor' in table 'Config_WebService_Usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Usuarios.LineaServidorColumn) = value
            End Set
        End Property

        Public Property Login() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Usuarios.LoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Login' in table 'Config_WebService_Usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Usuarios.LoginColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebService_Usuarios.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_WebService_Usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebService_Usuarios.PasswordColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_WebService_Usuarios.TerminalColumn)
        End Function
    End Class

    Public Class Config_WebService_UsuariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_WebService_UsuariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_WebService_UsuariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_WebService_UsuariosRow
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
