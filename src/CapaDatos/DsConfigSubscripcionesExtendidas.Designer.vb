Option Strict Off
Option Explicit On

' Typed DataSet DsConfigSubscripcionesExtendidas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigSubscripcionesExtendidas
    Inherits Global.System.Data.DataSet

    Private tableConfig_SubscripcionesExtendidas As Config_SubscripcionesExtendidasDataTable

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
    Public ReadOnly Property Config_SubscripcionesExtendidas() As Config_SubscripcionesExtendidasDataTable
        Get
            Return Me.tableConfig_SubscripcionesExtendidas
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
        Dim cln As DsConfigSubscripcionesExtendidas = CType(MyBase.Clone,DsConfigSubscripcionesExtendidas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_SubscripcionesExtendidas = CType(MyBase.Tables("Config_SubscripcionesExtendidas"),Config_SubscripcionesExtendidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_SubscripcionesExtendidas) Is Nothing) Then
                Me.tableConfig_SubscripcionesExtendidas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigSubscripcionesExtendidas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigSubscripcionesExtendidas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_SubscripcionesExtendidas = New Config_SubscripcionesExtendidasDataTable()
        MyBase.Tables.Add(Me.tableConfig_SubscripcionesExtendidas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_SubscripcionesExtendidasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_SubscripcionesExtendidasRowChangeEvent)

    Partial Public Class Config_SubscripcionesExtendidasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_SubscripcionesExtendidasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnCrearCliente_RecibirComandas As Global.System.Data.DataColumn

        Private columnSinqro_SellingPointId As Global.System.Data.DataColumn

        Private columnTipoFinalizacionComadas As Global.System.Data.DataColumn

        Private columnTamanyoColaComandasRecibidas As Global.System.Data.DataColumn

        Private columnArticuloParaInactivo As Global.System.Data.DataColumn

        Private columnCrearClienteSiMarketId As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_SubscripcionesExtendidas"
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

        Public ReadOnly Property CrearCliente_RecibirComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrearCliente_RecibirComandas
            End Get
        End Property

        Public ReadOnly Property Sinqro_SellingPointIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinqro_SellingPointId
            End Get
        End Property

        Public ReadOnly Property TipoFinalizacionComadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFinalizacionComadas
            End Get
        End Property

        Public ReadOnly Property TamanyoColaComandasRecibidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyoColaComandasRecibidas
            End Get
        End Property

        Public ReadOnly Property ArticuloParaInactivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticuloParaInactivo
            End Get
        End Property

        Public ReadOnly Property CrearClienteSiMarketIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrearClienteSiMarketId
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_SubscripcionesExtendidasRow
            Get
                Return CType(Me.Rows(index),Config_SubscripcionesExtendidasRow)
            End Get
        End Property

        Public Event Config_SubscripcionesExtendidasRowChanging As Config_SubscripcionesExtendidasRowChangeEventHandler

        Public Event Config_SubscripcionesExtendidasRowChanged As Config_SubscripcionesExtendidasRowChangeEventHandler

        Public Event Config_SubscripcionesExtendidasRowDeleting As Config_SubscripcionesExtendidasRowChangeEventHandler

        Public Event Config_SubscripcionesExtendidasRowDeleted As Config_SubscripcionesExtendidasRowChangeEventHandler

        Public Overloads Sub AddConfig_SubscripcionesExtendidasRow(ByVal row As Config_SubscripcionesExtendidasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_SubscripcionesExtendidasRow(ByVal Codigo As Decimal, ByVal CrearCliente_RecibirComandas As Boolean, ByVal Sinqro_SellingPointId As Decimal, ByVal TipoFinalizacionComadas As Decimal, ByVal TamanyoColaComandasRecibidas As Decimal, ByVal ArticuloParaInactivo As Decimal, ByVal CrearClienteSiMarketId As String) As Config_SubscripcionesExtendidasRow
            Dim rowConfig_SubscripcionesExtendidasRow As Config_SubscripcionesExtendidasRow = CType(Me.NewRow,Config_SubscripcionesExtendidasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, CrearCliente_RecibirComandas, Sinqro_SellingPointId, TipoFinalizacionComadas, TamanyoColaComandasRecibidas, ArticuloParaInactivo, CrearClienteSiMarketId}
            rowConfig_SubscripcionesExtendidasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_SubscripcionesExtendidasRow)
            Return rowConfig_SubscripcionesExtendidasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_SubscripcionesExtendidasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_SubscripcionesExtendidasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_SubscripcionesExtendidasDataTable = CType(MyBase.Clone,Config_SubscripcionesExtendidasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_SubscripcionesExtendidasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCrearCliente_RecibirComandas = MyBase.Columns("CrearCliente_RecibirComandas")
            Me.columnSinqro_SellingPointId = MyBase.Columns("Sinqro_SellingPointId")
            Me.columnTipoFinalizacionComadas = MyBase.Columns("TipoFinalizacionComadas")
            Me.columnTamanyoColaComandasRecibidas = MyBase.Columns("TamanyoColaComandasRecibidas")
            Me.columnArticuloParaInactivo = MyBase.Columns("ArticuloParaInactivo")
            Me.columnCrearClienteSiMarketId = MyBase.Columns("CrearClienteSiMarketId")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCrearCliente_RecibirComandas = New Global.System.Data.DataColumn("CrearCliente_RecibirComandas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrearCliente_RecibirComandas)
            Me.columnSinqro_SellingPointId = New Global.System.Data.DataColumn("Sinqro_SellingPointId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinqro_SellingPointId)
            Me.columnTipoFinalizacionComadas = New Global.System.Data.DataColumn("TipoFinalizacionComadas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFinalizacionComadas)
            Me.columnTamanyoColaComandasRecibidas = New Global.System.Data.DataColumn("TamanyoColaComandasRecibidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyoColaComandasRecibidas)
            Me.columnArticuloParaInactivo = New Global.System.Data.DataColumn("ArticuloParaInactivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticuloParaInactivo)
            Me.columnCrearClienteSiMarketId = New Global.System.Data.DataColumn("CrearClienteSiMarketId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrearClienteSiMarketId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_SubscripcionesExtendidasRow() As Config_SubscripcionesExtendidasRow
            Return CType(Me.NewRow,Config_SubscripcionesExtendidasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_SubscripcionesExtendidasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_SubscripcionesExtendidasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_SubscripcionesExtendidasRowChanged(Me, New Config_SubscripcionesExtendidasRowChangeEvent(CType(e.Row,Config_SubscripcionesExtendidasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_SubscripcionesExtendidasRowChanging(Me, New Config_SubscripcionesExtendidasRowChangeEvent(CType(e.Row,Config_SubscripcionesExtendidasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_SubscripcionesExtendidasRowDeleted(Me, New Config_SubscripcionesExtendidasRowChangeEvent(CType(e.Row,Config_SubscripcionesExtendidasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_SubscripcionesExtendidasRowDeleting(Me, New Config_SubscripcionesExtendidasRowChangeEvent(CType(e.Row,Config_SubscripcionesExtendidasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_SubscripcionesExtendidasRow(ByVal row As Config_SubscripcionesExtendidasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_SubscripcionesExtendidasRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_SubscripcionesExtendidas As Config_SubscripcionesExtendidasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_SubscripcionesExtendidas = CType(Me.Table,Config_SubscripcionesExtendidasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SubscripcionesExtendidas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_SubscripcionesExtendidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SubscripcionesExtendidas.CodigoColumn) = value
            End Set
        End Property

        Public Property CrearCliente_RecibirComandas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SubscripcionesExtendidas.CrearCliente_RecibirComandasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrearCliente_RecibirComandas' in table 'Config_SubscripcionesExtendidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SubscripcionesExtendidas.CrearCliente_RecibirComandasColumn) = value
            End Set
        End Property

        Public Property Sinqro_SellingPointId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SubscripcionesExtendidas.Sinqro_SellingPointIdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sinqro_SellingPointId' in table 'Config_SubscripcionesExtendidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SubscripcionesExtendidas.Sinqro_SellingPointIdColumn) = value
            End Set
        End Property

        Public Property TipoFinalizacionComadas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SubscripcionesExtendidas.TipoFinalizacionComadasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoFinalizacionComadas' in table 'Config_SubscripcionesExtendidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SubscripcionesExtendidas.TipoFinalizacionComadasColumn) = value
            End Set
        End Property

        Public Property TamanyoColaComandasRecibidas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SubscripcionesExtendidas.TamanyoColaComandasRecibidasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TamanyoColaComandasRecibidas' in table 'Config_SubscripcionesExtendidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SubscripcionesExtendidas.TamanyoColaComandasRecibidasColumn) = value
            End Set
        End Property

        Public Property ArticuloParaInactivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SubscripcionesExtendidas.ArticuloParaInactivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArticuloParaInactivo' in table 'Config_SubscripcionesExtendidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SubscripcionesExtendidas.ArticuloParaInactivoColumn) = value
            End Set
        End Property

        Public Property CrearClienteSiMarketId() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SubscripcionesExtendidas.CrearClienteSiMarketIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrearClienteSiMarketId' in table 'Config_SubscripcionesExtendidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SubscripcionesExtendidas.CrearClienteSiMarketIdColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_SubscripcionesExtendidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_SubscripcionesExtendidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_SubscripcionesExtendidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_SubscripcionesExtendidasRow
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
