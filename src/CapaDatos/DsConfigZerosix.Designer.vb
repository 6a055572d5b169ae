Option Strict Off
Option Explicit On

' Typed DataSet DsConfigZerosix: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigZerosix
    Inherits Global.System.Data.DataSet

    Private tableConfig_Zerosix As Config_ZerosixDataTable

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
    Public ReadOnly Property Config_Zerosix() As Config_ZerosixDataTable
        Get
            Return Me.tableConfig_Zerosix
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
        Dim cln As DsConfigZerosix = CType(MyBase.Clone,DsConfigZerosix)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Zerosix = CType(MyBase.Tables("Config_Zerosix"),Config_ZerosixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Zerosix) Is Nothing) Then
                Me.tableConfig_Zerosix.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigZerosix"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigZerosix.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Zerosix = New Config_ZerosixDataTable()
        MyBase.Tables.Add(Me.tableConfig_Zerosix)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_ZerosixRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_ZerosixRowChangeEvent)

    Partial Public Class Config_ZerosixDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_ZerosixRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivo As Global.System.Data.DataColumn

        Private columnUserId As Global.System.Data.DataColumn

        Private columnToken As Global.System.Data.DataColumn

        Private columnActivarLog As Global.System.Data.DataColumn

        Private columnApiUri As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnApiUri2 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Zerosix"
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

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property UserIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserId
            End Get
        End Property

        Public ReadOnly Property TokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToken
            End Get
        End Property

        Public ReadOnly Property ActivarLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarLog
            End Get
        End Property

        Public ReadOnly Property ApiUriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApiUri
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property ApiUri2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApiUri2
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_ZerosixRow
            Get
                Return CType(Me.Rows(index),Config_ZerosixRow)
            End Get
        End Property

        Public Event Config_ZerosixRowChanging As Config_ZerosixRowChangeEventHandler

        Public Event Config_ZerosixRowChanged As Config_ZerosixRowChangeEventHandler

        Public Event Config_ZerosixRowDeleting As Config_ZerosixRowChangeEventHandler

        Public Event Config_ZerosixRowDeleted As Config_ZerosixRowChangeEventHandler

        Public Overloads Sub AddConfig_ZerosixRow(ByVal row As Config_ZerosixRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_ZerosixRow(ByVal Codigo As Integer, ByVal Activo As Boolean, ByVal UserId As String, ByVal Token As String, ByVal ActivarLog As Boolean, ByVal ApiUri As String, ByVal Tipo As Decimal, ByVal ApiUri2 As String) As Config_ZerosixRow
            Dim rowConfig_ZerosixRow As Config_ZerosixRow = CType(Me.NewRow,Config_ZerosixRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Activo, UserId, Token, ActivarLog, ApiUri, Tipo, ApiUri2}
            rowConfig_ZerosixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_ZerosixRow)
            Return rowConfig_ZerosixRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Integer) As Config_ZerosixRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_ZerosixRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_ZerosixDataTable = CType(MyBase.Clone,Config_ZerosixDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_ZerosixDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnUserId = MyBase.Columns("UserId")
            Me.columnToken = MyBase.Columns("Token")
            Me.columnActivarLog = MyBase.Columns("ActivarLog")
            Me.columnApiUri = MyBase.Columns("ApiUri")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnApiUri2 = MyBase.Columns("ApiUri2")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnUserId = New Global.System.Data.DataColumn("UserId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserId)
            Me.columnToken = New Global.System.Data.DataColumn("Token", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToken)
            Me.columnActivarLog = New Global.System.Data.DataColumn("ActivarLog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarLog)
            Me.columnApiUri = New Global.System.Data.DataColumn("ApiUri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApiUri)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnApiUri2 = New Global.System.Data.DataColumn("ApiUri2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApiUri2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_ZerosixRow() As Config_ZerosixRow
            Return CType(Me.NewRow,Config_ZerosixRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_ZerosixRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_ZerosixRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_ZerosixRowChanged(Me, New Config_ZerosixRowChangeEvent(CType(e.Row,Config_ZerosixRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_ZerosixRowChanging(Me, New Config_ZerosixRowChangeEvent(CType(e.Row,Config_ZerosixRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_ZerosixRowDeleted(Me, New Config_ZerosixRowChangeEvent(CType(e.Row,Config_ZerosixRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_ZerosixRowDeleting(Me, New Config_ZerosixRowChangeEvent(CType(e.Row,Config_ZerosixRow), e.Action))
        End Sub

        Public Sub RemoveConfig_ZerosixRow(ByVal row As Config_ZerosixRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_ZerosixRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Zerosix As Config_ZerosixDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Zerosix = CType(Me.Table,Config_ZerosixDataTable)
        End Sub

        Public Property Codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Zerosix.CodigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Zerosix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Zerosix.CodigoColumn) = value
            End Set
        End Property

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Zerosix.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Config_Zerosix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Zerosix.ActivoColumn) = value
            End Set
        End Property

        Public Property UserId() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Zerosix.UserIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserId' in table 'Config_Zerosix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Zerosix.UserIdColumn) = value
            End Set
        End Property

        Public Property Token() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Zerosix.TokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Token' in table 'Config_Zerosix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Zerosix.TokenColumn) = value
            End Set
        End Property

        Public Property ActivarLog() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Zerosix.ActivarLogColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarLog' in table 'Config_Zerosix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Zerosix.ActivarLogColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Zerosix.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Config_Zerosix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Zerosix.TipoColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_ZerosixRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_ZerosixRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_ZerosixRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_ZerosixRow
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
