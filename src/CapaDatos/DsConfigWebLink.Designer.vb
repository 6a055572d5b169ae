Option Strict Off
Option Explicit On

' Typed DataSet DsConfigWebLink: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigWebLink
    Inherits Global.System.Data.DataSet

    Private tableConfig_WebLink As Config_WebLinkDataTable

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
    Public ReadOnly Property Config_WebLink() As Config_WebLinkDataTable
        Get
            Return Me.tableConfig_WebLink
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
        Dim cln As DsConfigWebLink = CType(MyBase.Clone,DsConfigWebLink)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_WebLink = CType(MyBase.Tables("Config_WebLink"),Config_WebLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_WebLink) Is Nothing) Then
                Me.tableConfig_WebLink.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigWebLink"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigWebLink.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_WebLink = New Config_WebLinkDataTable()
        MyBase.Tables.Add(Me.tableConfig_WebLink)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_WebLinkRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_WebLinkRowChangeEvent)

    Partial Public Class Config_WebLinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_WebLinkRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnActivo As Global.System.Data.DataColumn

        Private columnListeningIP As Global.System.Data.DataColumn

        Private columnListeningPort As Global.System.Data.DataColumn

        Private columnListeningDomain As Global.System.Data.DataColumn

        Private columnUsarPassword As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnConexionSegura As Global.System.Data.DataColumn

        Private columnCertificateStore As Global.System.Data.DataColumn

        Private columnCertificatePath As Global.System.Data.DataColumn

        Private columnCertificatePassword As Global.System.Data.DataColumn

        Private columnIP_ServidorMensajes As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Usuario1 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Usuario2 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Usuario3 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Usuario4 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Usuario5 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Password1 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Password2 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Password3 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Password4 As Global.System.Data.DataColumn

        Private columnBackofficeWeb_Password5 As Global.System.Data.DataColumn

        Private columnWebLink_Activo As Global.System.Data.DataColumn

        Private columnBackOfficeWeb_Activo As Global.System.Data.DataColumn

        Private columnSinqro_Activo As Global.System.Data.DataColumn

        Private columnListeningPort_WebLink As Global.System.Data.DataColumn

        Private columnListeningPort_BackOfficeWeb As Global.System.Data.DataColumn

        Private columnListeningPort_Sinqro As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_WebLink"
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

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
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

        Public ReadOnly Property ListeningDomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListeningDomain
            End Get
        End Property

        Public ReadOnly Property UsarPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsarPassword
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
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

        Public ReadOnly Property IP_ServidorMensajesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_ServidorMensajes
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Usuario1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Usuario1
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Usuario2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Usuario2
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Usuario3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Usuario3
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Usuario4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Usuario4
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Usuario5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Usuario5
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Password1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Password1
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Password2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Password2
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Password3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Password3
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Password4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Password4
            End Get
        End Property

        Public ReadOnly Property BackofficeWeb_Password5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackofficeWeb_Password5
            End Get
        End Property

        Public ReadOnly Property WebLink_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebLink_Activo
            End Get
        End Property

        Public ReadOnly Property BackOfficeWeb_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackOfficeWeb_Activo
            End Get
        End Property

        Public ReadOnly Property Sinqro_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinqro_Activo
            End Get
        End Property

        Public ReadOnly Property ListeningPort_WebLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListeningPort_WebLink
            End Get
        End Property

        Public ReadOnly Property ListeningPort_BackOfficeWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListeningPort_BackOfficeWeb
            End Get
        End Property

        Public ReadOnly Property ListeningPort_SinqroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListeningPort_Sinqro
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_WebLinkRow
            Get
                Return CType(Me.Rows(index),Config_WebLinkRow)
            End Get
        End Property

        Public Event Config_WebLinkRowChanging As Config_WebLinkRowChangeEventHandler

        Public Event Config_WebLinkRowChanged As Config_WebLinkRowChangeEventHandler

        Public Event Config_WebLinkRowDeleting As Config_WebLinkRowChangeEventHandler

        Public Event Config_WebLinkRowDeleted As Config_WebLinkRowChangeEventHandler

        Public Overloads Sub AddConfig_WebLinkRow(ByVal row As Config_WebLinkRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_WebLinkRow(ByVal Terminal As Decimal, ByVal Activo As Boolean, ByVal ListeningIP As String, ByVal ListeningPort As Decimal, ByVal ListeningDomain As String, ByVal UsarPassword As Boolean, ByVal Password As String, ByVal ConexionSegura As Boolean, ByVal CertificateStore As Boolean, ByVal CertificatePath As String, ByVal CertificatePassword As String, ByVal IP_ServidorMensajes As String, ByVal BackofficeWeb_Usuario1 As String, ByVal BackofficeWeb_Usuario2 As String, ByVal BackofficeWeb_Usuario3 As String, ByVal BackofficeWeb_Usuario4 As String, ByVal BackofficeWeb_Usuario5 As String, ByVal BackofficeWeb_Password1 As String, ByVal BackofficeWeb_Password2 As String, ByVal BackofficeWeb_Password3 As String, ByVal BackofficeWeb_Password4 As String, ByVal BackofficeWeb_Password5 As String, ByVal WebLink_Activo As Boolean, ByVal BackOfficeWeb_Activo As Boolean, ByVal Sinqro_Activo As Boolean, ByVal ListeningPort_WebLink As Decimal, ByVal ListeningPort_BackOfficeWeb As Decimal, ByVal ListeningPort_Sinqro As Decimal) As Config_WebLinkRow
            Dim rowConfig_WebLinkRow As Config_WebLinkRow = CType(Me.NewRow,Config_WebLinkRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Activo, ListeningIP, ListeningPort, ListeningDomain, UsarPassword, Password, ConexionSegura, CertificateStore, CertificatePath, CertificatePassword, IP_ServidorMensajes, BackofficeWeb_Usuario1, BackofficeWeb_Usuario2, BackofficeWeb_Usuario3, BackofficeWeb_Usuario4, BackofficeWeb_Usuario5, BackofficeWeb_Password1, BackofficeWeb_Password2, BackofficeWeb_Password3, BackofficeWeb_Password4, BackofficeWeb_Password5, WebLink_Activo, BackOfficeWeb_Activo, Sinqro_Activo, ListeningPort_WebLink, ListeningPort_BackOfficeWeb, ListeningPort_Sinqro}
            rowConfig_WebLinkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_WebLinkRow)
            Return rowConfig_WebLinkRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_WebLinkRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_WebLinkRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_WebLinkDataTable = CType(MyBase.Clone,Config_WebLinkDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_WebLinkDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnListeningIP = MyBase.Columns("ListeningIP")
            Me.columnListeningPort = MyBase.Columns("ListeningPort")
            Me.columnListeningDomain = MyBase.Columns("ListeningDomain")
            Me.columnUsarPassword = MyBase.Columns("UsarPassword")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnConexionSegura = MyBase.Columns("ConexionSegura")
            Me.columnCertificateStore = MyBase.Columns("CertificateStore")
            Me.columnCertificatePath = MyBase.Columns("CertificatePath")
            Me.columnCertificatePassword = MyBase.Columns("CertificatePassword")
            Me.columnIP_ServidorMensajes = MyBase.Columns("IP_ServidorMensajes")
            Me.columnBackofficeWeb_Usuario1 = MyBase.Columns("BackofficeWeb_Usuario1")
            Me.columnBackofficeWeb_Usuario2 = MyBase.Columns("BackofficeWeb_Usuario2")
            Me.columnBackofficeWeb_Usuario3 = MyBase.Columns("BackofficeWeb_Usuario3")
            Me.columnBackofficeWeb_Usuario4 = MyBase.Columns("BackofficeWeb_Usuario4")
            Me.columnBackofficeWeb_Usuario5 = MyBase.Columns("BackofficeWeb_Usuario5")
            Me.columnBackofficeWeb_Password1 = MyBase.Columns("BackofficeWeb_Password1")
            Me.columnBackofficeWeb_Password2 = MyBase.Columns("BackofficeWeb_Password2")
            Me.columnBackofficeWeb_Password3 = MyBase.Columns("BackofficeWeb_Password3")
            Me.columnBackofficeWeb_Password4 = MyBase.Columns("BackofficeWeb_Password4")
            Me.columnBackofficeWeb_Password5 = MyBase.Columns("BackofficeWeb_Password5")
            Me.columnWebLink_Activo = MyBase.Columns("WebLink_Activo")
            Me.columnBackOfficeWeb_Activo = MyBase.Columns("BackOfficeWeb_Activo")
            Me.columnSinqro_Activo = MyBase.Columns("Sinqro_Activo")
            Me.columnListeningPort_WebLink = MyBase.Columns("ListeningPort_WebLink")
            Me.columnListeningPort_BackOfficeWeb = MyBase.Columns("ListeningPort_BackOfficeWeb")
            Me.columnListeningPort_Sinqro = MyBase.Columns("ListeningPort_Sinqro")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnListeningIP = New Global.System.Data.DataColumn("ListeningIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListeningIP)
            Me.columnListeningPort = New Global.System.Data.DataColumn("ListeningPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListeningPort)
            Me.columnListeningDomain = New Global.System.Data.DataColumn("ListeningDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListeningDomain)
            Me.columnUsarPassword = New Global.System.Data.DataColumn("UsarPassword", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsarPassword)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnConexionSegura = New Global.System.Data.DataColumn("ConexionSegura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexionSegura)
            Me.columnCertificateStore = New Global.System.Data.DataColumn("CertificateStore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateStore)
            Me.columnCertificatePath = New Global.System.Data.DataColumn("CertificatePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificatePath)
            Me.columnCertificatePassword = New Global.System.Data.DataColumn("CertificatePassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificatePassword)
            Me.columnIP_ServidorMensajes = New Global.System.Data.DataColumn("IP_ServidorMensajes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_ServidorMensajes)
            Me.columnBackofficeWeb_Usuario1 = New Global.System.Data.DataColumn("BackofficeWeb_Usuario1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Usuario1)
            Me.columnBackofficeWeb_Usuario2 = New Global.System.Data.DataColumn("BackofficeWeb_Usuario2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Usuario2)
            Me.columnBackofficeWeb_Usuario3 = New Global.System.Data.DataColumn("BackofficeWeb_Usuario3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Usuario3)
            Me.columnBackofficeWeb_Usuario4 = New Global.System.Data.DataColumn("BackofficeWeb_Usuario4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Usuario4)
            Me.columnBackofficeWeb_Usuario5 = New Global.System.Data.DataColumn("BackofficeWeb_Usuario5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Usuario5)
            Me.columnBackofficeWeb_Password1 = New Global.System.Data.DataColumn("BackofficeWeb_Password1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Password1)
            Me.columnBackofficeWeb_Password2 = New Global.System.Data.DataColumn("BackofficeWeb_Password2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Password2)
            Me.columnBackofficeWeb_Password3 = New Global.System.Data.DataColumn("BackofficeWeb_Password3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Password3)
            Me.columnBackofficeWeb_Password4 = New Global.System.Data.DataColumn("BackofficeWeb_Password4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Password4)
            Me.columnBackofficeWeb_Password5 = New Global.System.Data.DataColumn("BackofficeWeb_Password5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackofficeWeb_Password5)
            Me.columnWebLink_Activo = New Global.System.Data.DataColumn("WebLink_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebLink_Activo)
            Me.columnBackOfficeWeb_Activo = New Global.System.Data.DataColumn("BackOfficeWeb_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackOfficeWeb_Activo)
            Me.columnSinqro_Activo = New Global.System.Data.DataColumn("Sinqro_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinqro_Activo)
            Me.columnListeningPort_WebLink = New Global.System.Data.DataColumn("ListeningPort_WebLink", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListeningPort_WebLink)
            Me.columnListeningPort_BackOfficeWeb = New Global.System.Data.DataColumn("ListeningPort_BackOfficeWeb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListeningPort_BackOfficeWeb)
            Me.columnListeningPort_Sinqro = New Global.System.Data.DataColumn("ListeningPort_Sinqro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListeningPort_Sinqro)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_WebLinkRow() As Config_WebLinkRow
            Return CType(Me.NewRow,Config_WebLinkRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_WebLinkRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_WebLinkRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_WebLinkRowChanged(Me, New Config_WebLinkRowChangeEvent(CType(e.Row,Config_WebLinkRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_WebLinkRowChanging(Me, New Config_WebLinkRowChangeEvent(CType(e.Row,Config_WebLinkRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_WebLinkRowDeleted(Me, New Config_WebLinkRowChangeEvent(CType(e.Row,Config_WebLinkRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_WebLinkRowDeleting(Me, New Config_WebLinkRowChangeEvent(CType(e.Row,Config_WebLinkRow), e.Action))
        End Sub

        Public Sub RemoveConfig_WebLinkRow(ByVal row As Config_WebLinkRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_WebLinkRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_WebLink As Config_WebLinkDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_WebLink = CType(Me.Table,Config_WebLinkDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.TerminalColumn) = value
            End Set
        End Property

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.ActivoColumn) = value
            End Set
        End Property

        Public Property ListeningIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.ListeningIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListeningIP' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.ListeningIPColumn) = value
            End Set
        End Property

        Public Property ListeningPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.ListeningPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListeningPort' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.ListeningPortColumn) = value
            End Set
        End Property

        Public Property ListeningDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.ListeningDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListeningDomain' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.ListeningDomainColumn) = value
            End Set
        End Property

        Public Property UsarPassword() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.UsarPasswordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsarPassword' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.UsarPasswordColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.PasswordColumn) = value
            End Set
        End Property

        Public Property ConexionSegura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.ConexionSeguraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConexionSegura' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.ConexionSeguraColumn) = value
            End Set
        End Property

        Public Property CertificateStore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.CertificateStoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificateStore' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.CertificateStoreColumn) = value
            End Set
        End Property

        Public Property CertificatePath() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.CertificatePathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificatePath' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.CertificatePathColumn) = value
            End Set
        End Property

        Public Property CertificatePassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.CertificatePasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificatePassword' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.CertificatePasswordColumn) = value
            End Set
        End Property

        Public Property IP_ServidorMensajes() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_WebLink.IP_ServidorMensajesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_ServidorMensajes' in table 'Config_WebLink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_WebLink.IP_ServidorMensajesColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_WebLink.TerminalColumn)
        End Function
    End Class

    Public Class Config_WebLinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_WebLinkRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_WebLinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_WebLinkRow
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
