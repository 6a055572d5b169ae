Option Strict Off
Option Explicit On

' Typed DataSet DsConfigECI: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigECI
    Inherits Global.System.Data.DataSet

    Private tableConfig_ECI As Config_ECIDataTable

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
    Public ReadOnly Property Config_ECI() As Config_ECIDataTable
        Get
            Return Me.tableConfig_ECI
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
        Dim cln As DsConfigECI = CType(MyBase.Clone,DsConfigECI)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_ECI = CType(MyBase.Tables("Config_ECI"),Config_ECIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_ECI) Is Nothing) Then
                Me.tableConfig_ECI.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigECI"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigECI.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_ECI = New Config_ECIDataTable()
        MyBase.Tables.Add(Me.tableConfig_ECI)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_ECIRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_ECIRowChangeEvent)

    Partial Public Class Config_ECIDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_ECIRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnClientId As Global.System.Data.DataColumn

        Private columnSecretId As Global.System.Data.DataColumn

        Private columnCodOperadorExterno As Global.System.Data.DataColumn

        Private columnExternalId As Global.System.Data.DataColumn

        Private columnActivarLog As Global.System.Data.DataColumn

        Private columnURLAuth As Global.System.Data.DataColumn

        Private columnURLOrders As Global.System.Data.DataColumn

        Private columnSegundosCancelar As Global.System.Data.DataColumn

        Private columnProcesoSincrono As Global.System.Data.DataColumn

        Private columnModoPruebas As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_ECI"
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

        Public ReadOnly Property ClientIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientId
            End Get
        End Property

        Public ReadOnly Property SecretIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecretId
            End Get
        End Property

        Public ReadOnly Property CodOperadorExternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOperadorExterno
            End Get
        End Property

        Public ReadOnly Property ExternalIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalId
            End Get
        End Property

        Public ReadOnly Property ActivarLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarLog
            End Get
        End Property

        Public ReadOnly Property URLAuthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURLAuth
            End Get
        End Property

        Public ReadOnly Property URLOrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURLOrders
            End Get
        End Property

        Public ReadOnly Property SegundosCancelarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegundosCancelar
            End Get
        End Property

        Public ReadOnly Property ProcesoSincronoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcesoSincrono
            End Get
        End Property

        Public ReadOnly Property ModoPruebasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoPruebas
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_ECIRow
            Get
                Return CType(Me.Rows(index),Config_ECIRow)
            End Get
        End Property

        Public Event Config_ECIRowChanging As Config_ECIRowChangeEventHandler

        Public Event Config_ECIRowChanged As Config_ECIRowChangeEventHandler

        Public Event Config_ECIRowDeleting As Config_ECIRowChangeEventHandler

        Public Event Config_ECIRowDeleted As Config_ECIRowChangeEventHandler

        Public Overloads Sub AddConfig_ECIRow(ByVal row As Config_ECIRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_ECIRow(ByVal Terminal As Decimal, ByVal ClientId As String, ByVal SecretId As String, ByVal CodOperadorExterno As String, ByVal ExternalId As String, ByVal ActivarLog As Boolean, ByVal URLAuth As String, ByVal URLOrders As String, ByVal SegundosCancelar As Decimal, ByVal ProcesoSincrono As Boolean, ByVal ModoPruebas As Boolean) As Config_ECIRow
            Dim rowConfig_ECIRow As Config_ECIRow = CType(Me.NewRow,Config_ECIRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, ClientId, SecretId, CodOperadorExterno, ExternalId, ActivarLog, URLAuth, URLOrders, SegundosCancelar, ProcesoSincrono, ModoPruebas}
            rowConfig_ECIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_ECIRow)
            Return rowConfig_ECIRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_ECIRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_ECIRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_ECIDataTable = CType(MyBase.Clone,Config_ECIDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_ECIDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnClientId = MyBase.Columns("ClientId")
            Me.columnSecretId = MyBase.Columns("SecretId")
            Me.columnCodOperadorExterno = MyBase.Columns("CodOperadorExterno")
            Me.columnExternalId = MyBase.Columns("ExternalId")
            Me.columnActivarLog = MyBase.Columns("ActivarLog")
            Me.columnURLAuth = MyBase.Columns("URLAuth")
            Me.columnURLOrders = MyBase.Columns("URLOrders")
            Me.columnSegundosCancelar = MyBase.Columns("SegundosCancelar")
            Me.columnProcesoSincrono = MyBase.Columns("ProcesoSincrono")
            Me.columnModoPruebas = MyBase.Columns("ModoPruebas")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnClientId = New Global.System.Data.DataColumn("ClientId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientId)
            Me.columnSecretId = New Global.System.Data.DataColumn("SecretId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecretId)
            Me.columnCodOperadorExterno = New Global.System.Data.DataColumn("CodOperadorExterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOperadorExterno)
            Me.columnExternalId = New Global.System.Data.DataColumn("ExternalId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalId)
            Me.columnActivarLog = New Global.System.Data.DataColumn("ActivarLog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarLog)
            Me.columnURLAuth = New Global.System.Data.DataColumn("URLAuth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURLAuth)
            Me.columnURLOrders = New Global.System.Data.DataColumn("URLOrders", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURLOrders)
            Me.columnSegundosCancelar = New Global.System.Data.DataColumn("SegundosCancelar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegundosCancelar)
            Me.columnProcesoSincrono = New Global.System.Data.DataColumn("ProcesoSincrono", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcesoSincrono)
            Me.columnModoPruebas = New Global.System.Data.DataColumn("ModoPruebas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoPruebas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_ECIRow() As Config_ECIRow
            Return CType(Me.NewRow,Config_ECIRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_ECIRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_ECIRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_ECIRowChanged(Me, New Config_ECIRowChangeEvent(CType(e.Row,Config_ECIRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_ECIRowChanging(Me, New Config_ECIRowChangeEvent(CType(e.Row,Config_ECIRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_ECIRowDeleted(Me, New Config_ECIRowChangeEvent(CType(e.Row,Config_ECIRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_ECIRowDeleting(Me, New Config_ECIRowChangeEvent(CType(e.Row,Config_ECIRow), e.Action))
        End Sub

        Public Sub RemoveConfig_ECIRow(ByVal row As Config_ECIRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_ECIRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_ECI As Config_ECIDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_ECI = CType(Me.Table,Config_ECIDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.TerminalColumn) = value
            End Set
        End Property

        Public Property ClientId() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.ClientIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientId' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.ClientIdColumn) = value
            End Set
        End Property

        Public Property SecretId() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.SecretIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecretId' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.SecretIdColumn) = value
            End Set
        End Property

        Public Property CodOperadorExterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.CodOperadorExternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOperadorExterno' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.CodOperadorExternoColumn) = value
            End Set
        End Property

        Public Property ExternalId() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.ExternalIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExternalId' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.ExternalIdColumn) = value
            End Set
        End Property

        Public Property ActivarLog() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.ActivarLogColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarLog' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.ActivarLogColumn) = value
            End Set
        End Property

        Public Property URLAuth() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.URLAuthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URLAuth' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.URLAuthColumn) = value
            End Set
        End Property

        Public Property URLOrders() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.URLOrdersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URLOrders' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.URLOrdersColumn) = value
            End Set
        End Property

        Public Property SegundosCancelar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.SegundosCancelarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegundosCancelar' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.SegundosCancelarColumn) = value
            End Set
        End Property

        Public Property ProcesoSincrono() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.ProcesoSincronoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcesoSincrono' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.ProcesoSincronoColumn) = value
            End Set
        End Property

        Public Property ModoPruebas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ECI.ModoPruebasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModoPruebas' in table 'Config_ECI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ECI.ModoPruebasColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ECI.TerminalColumn)
        End Function
    End Class

    Public Class Config_ECIRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_ECIRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_ECIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_ECIRow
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
