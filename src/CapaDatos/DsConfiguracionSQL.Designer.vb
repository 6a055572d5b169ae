Option Strict Off
Option Explicit On

' Typed DataSet DsConfiguracionSQL: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfiguracionSQL
    Inherits Global.System.Data.DataSet

    Private tableConfiguracionSQL As ConfiguracionSQLDataTable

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
    Public ReadOnly Property ConfiguracionSQL() As ConfiguracionSQLDataTable
        Get
            Return Me.tableConfiguracionSQL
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
        Dim cln As DsConfiguracionSQL = CType(MyBase.Clone,DsConfiguracionSQL)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfiguracionSQL = CType(MyBase.Tables("ConfiguracionSQL"),ConfiguracionSQLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfiguracionSQL) Is Nothing) Then
                Me.tableConfiguracionSQL.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfiguracionSQL"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfiguracionSQL.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfiguracionSQL = New ConfiguracionSQLDataTable()
        MyBase.Tables.Add(Me.tableConfiguracionSQL)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ConfiguracionSQLRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfiguracionSQLRowChangeEvent)

    Partial Public Class ConfiguracionSQLDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConfiguracionSQLRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivar_Transaccion_Comandas As Global.System.Data.DataColumn

        Private columnActivar_Transaccion_Documentos As Global.System.Data.DataColumn

        Private columnActivar_Timeout As Global.System.Data.DataColumn

        Private columnTimeout As Global.System.Data.DataColumn

        Private columnCargarArticulos As Global.System.Data.DataColumn

        Private columnTimeout_Conexion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ConfiguracionSQL"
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

        Public ReadOnly Property Activar_Transaccion_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Transaccion_Comandas
            End Get
        End Property

        Public ReadOnly Property Activar_Transaccion_DocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Transaccion_Documentos
            End Get
        End Property

        Public ReadOnly Property Activar_TimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Timeout
            End Get
        End Property

        Public ReadOnly Property TimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeout
            End Get
        End Property

        Public ReadOnly Property CargarArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargarArticulos
            End Get
        End Property

        Public ReadOnly Property Timeout_ConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeout_Conexion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfiguracionSQLRow
            Get
                Return CType(Me.Rows(index),ConfiguracionSQLRow)
            End Get
        End Property

        Public Event ConfiguracionSQLRowChanging As ConfiguracionSQLRowChangeEventHandler

        Public Event ConfiguracionSQLRowChanged As ConfiguracionSQLRowChangeEventHandler

        Public Event ConfiguracionSQLRowDeleting As ConfiguracionSQLRowChangeEventHandler

        Public Event ConfiguracionSQLRowDeleted As ConfiguracionSQLRowChangeEventHandler

        Public Overloads Sub AddConfiguracionSQLRow(ByVal row As ConfiguracionSQLRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfiguracionSQLRow(ByVal Codigo As Decimal, ByVal Activar_Transaccion_Comandas As Boolean, ByVal Activar_Transaccion_Documentos As Boolean, ByVal Activar_Timeout As Boolean, ByVal Timeout As Integer, ByVal CargarArticulos As Integer, ByVal Timeout_Conexion As Decimal) As ConfiguracionSQLRow
            Dim rowConfiguracionSQLRow As ConfiguracionSQLRow = CType(Me.NewRow,ConfiguracionSQLRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Activar_Transaccion_Comandas, Activar_Transaccion_Documentos, Activar_Timeout, Timeout, CargarArticulos, Timeout_Conexion}
            rowConfiguracionSQLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfiguracionSQLRow)
            Return rowConfiguracionSQLRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ConfiguracionSQLRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConfiguracionSQLRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfiguracionSQLDataTable = CType(MyBase.Clone,ConfiguracionSQLDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfiguracionSQLDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivar_Transaccion_Comandas = MyBase.Columns("Activar_Transaccion_Comandas")
            Me.columnActivar_Transaccion_Documentos = MyBase.Columns("Activar_Transaccion_Documentos")
            Me.columnActivar_Timeout = MyBase.Columns("Activar_Timeout")
            Me.columnTimeout = MyBase.Columns("Timeout")
            Me.columnCargarArticulos = MyBase.Columns("CargarArticulos")
            Me.columnTimeout_Conexion = MyBase.Columns("Timeout_Conexion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivar_Transaccion_Comandas = New Global.System.Data.DataColumn("Activar_Transaccion_Comandas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Transaccion_Comandas)
            Me.columnActivar_Transaccion_Documentos = New Global.System.Data.DataColumn("Activar_Transaccion_Documentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Transaccion_Documentos)
            Me.columnActivar_Timeout = New Global.System.Data.DataColumn("Activar_Timeout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Timeout)
            Me.columnTimeout = New Global.System.Data.DataColumn("Timeout", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeout)
            Me.columnCargarArticulos = New Global.System.Data.DataColumn("CargarArticulos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargarArticulos)
            Me.columnTimeout_Conexion = New Global.System.Data.DataColumn("Timeout_Conexion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeout_Conexion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfiguracionSQLRow() As ConfiguracionSQLRow
            Return CType(Me.NewRow,ConfiguracionSQLRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfiguracionSQLRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfiguracionSQLRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConfiguracionSQLRowChanged(Me, New ConfiguracionSQLRowChangeEvent(CType(e.Row,ConfiguracionSQLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConfiguracionSQLRowChanging(Me, New ConfiguracionSQLRowChangeEvent(CType(e.Row,ConfiguracionSQLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConfiguracionSQLRowDeleted(Me, New ConfiguracionSQLRowChangeEvent(CType(e.Row,ConfiguracionSQLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConfiguracionSQLRowDeleting(Me, New ConfiguracionSQLRowChangeEvent(CType(e.Row,ConfiguracionSQLRow), e.Action))
        End Sub

        Public Sub RemoveConfiguracionSQLRow(ByVal row As ConfiguracionSQLRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ConfiguracionSQLRow
        Inherits Global.System.Data.DataRow

        Private tableConfiguracionSQL As ConfiguracionSQLDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfiguracionSQL = CType(Me.Table,ConfiguracionSQLDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracionSQL.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ConfiguracionSQL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracionSQL.CodigoColumn) = value
            End Set
        End Property

        Public Property Activar_Transaccion_Comandas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracionSQL.Activar_Transaccion_ComandasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Transaccion_Comandas' in table 'ConfiguracionSQL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracionSQL.Activar_Transaccion_ComandasColumn) = value
            End Set
        End Property

        Public Property Activar_Transaccion_Documentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracionSQL.Activar_Transaccion_DocumentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Transaccion_Documentos' in table 'ConfiguracionSQL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracionSQL.Activar_Transaccion_DocumentosColumn) = value
            End Set
        End Property

        Public Property Timeout() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracionSQL.TimeoutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timeout' in table 'ConfiguracionSQL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracionSQL.TimeoutColumn) = value
            End Set
        End Property
    End Class

    Public Class ConfiguracionSQLRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ConfiguracionSQLRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ConfiguracionSQLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ConfiguracionSQLRow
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
