Option Strict Off
Option Explicit On

' Typed DataSet DsConfigExportStock, written in the designer's own shape;
' its tables and columns are those FormsBasicos's ExportStockConfigForm (a table of the form, not of the database) bind and read.

Partial Public Class DsConfigExportStock
    Inherits Global.System.Data.DataSet

    Private tableDtConfigExportStock As DtConfigExportStockDataTable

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
    Public ReadOnly Property DtConfigExportStock() As DtConfigExportStockDataTable
        Get
            Return Me.tableDtConfigExportStock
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
        Dim cln As DsConfigExportStock = CType(MyBase.Clone,DsConfigExportStock)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtConfigExportStock = CType(MyBase.Tables("DtConfigExportStock"),DtConfigExportStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtConfigExportStock) Is Nothing) Then
                Me.tableDtConfigExportStock.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigExportStock"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigExportStock.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtConfigExportStock = New DtConfigExportStockDataTable()
        MyBase.Tables.Add(Me.tableDtConfigExportStock)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DtConfigExportStockRowChangeEventHandler(ByVal sender As Object, ByVal e As DtConfigExportStockRowChangeEvent)

    Partial Public Class DtConfigExportStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtConfigExportStockRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnAlmacenInicial As Global.System.Data.DataColumn

        Private columnAlmacenFinal As Global.System.Data.DataColumn

        Private columnExportar As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtConfigExportStock"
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

        Public ReadOnly Property AlmacenInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenInicial
            End Get
        End Property

        Public ReadOnly Property AlmacenFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenFinal
            End Get
        End Property

        Public ReadOnly Property ExportarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExportar
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtConfigExportStockRow
            Get
                Return CType(Me.Rows(index),DtConfigExportStockRow)
            End Get
        End Property

        Public Event DtConfigExportStockRowChanging As DtConfigExportStockRowChangeEventHandler

        Public Event DtConfigExportStockRowChanged As DtConfigExportStockRowChangeEventHandler

        Public Event DtConfigExportStockRowDeleting As DtConfigExportStockRowChangeEventHandler

        Public Event DtConfigExportStockRowDeleted As DtConfigExportStockRowChangeEventHandler

        Public Overloads Sub AddDtConfigExportStockRow(ByVal row As DtConfigExportStockRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtConfigExportStockRow(ByVal Codigo As Decimal, ByVal AlmacenInicial As Decimal, ByVal AlmacenFinal As Decimal, ByVal Exportar As Boolean) As DtConfigExportStockRow
            Dim rowDtConfigExportStockRow As DtConfigExportStockRow = CType(Me.NewRow,DtConfigExportStockRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, AlmacenInicial, AlmacenFinal, Exportar}
            rowDtConfigExportStockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtConfigExportStockRow)
            Return rowDtConfigExportStockRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DtConfigExportStockRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DtConfigExportStockRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtConfigExportStockDataTable = CType(MyBase.Clone,DtConfigExportStockDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtConfigExportStockDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnAlmacenInicial = MyBase.Columns("AlmacenInicial")
            Me.columnAlmacenFinal = MyBase.Columns("AlmacenFinal")
            Me.columnExportar = MyBase.Columns("Exportar")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnAlmacenInicial = New Global.System.Data.DataColumn("AlmacenInicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenInicial)
            Me.columnAlmacenFinal = New Global.System.Data.DataColumn("AlmacenFinal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenFinal)
            Me.columnExportar = New Global.System.Data.DataColumn("Exportar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExportar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewDtConfigExportStockRow() As DtConfigExportStockRow
            Return CType(Me.NewRow,DtConfigExportStockRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtConfigExportStockRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtConfigExportStockRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtConfigExportStockRowChanged(Me, New DtConfigExportStockRowChangeEvent(CType(e.Row,DtConfigExportStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtConfigExportStockRowChanging(Me, New DtConfigExportStockRowChangeEvent(CType(e.Row,DtConfigExportStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtConfigExportStockRowDeleted(Me, New DtConfigExportStockRowChangeEvent(CType(e.Row,DtConfigExportStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtConfigExportStockRowDeleting(Me, New DtConfigExportStockRowChangeEvent(CType(e.Row,DtConfigExportStockRow), e.Action))
        End Sub

        Public Sub RemoveDtConfigExportStockRow(ByVal row As DtConfigExportStockRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtConfigExportStockRow
        Inherits Global.System.Data.DataRow

        Private tableDtConfigExportStock As DtConfigExportStockDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtConfigExportStock = CType(Me.Table,DtConfigExportStockDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableDtConfigExportStock.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtConfigExportStock.CodigoColumn) = value
            End Set
        End Property

        Public Property AlmacenInicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtConfigExportStock.AlmacenInicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmacenInicial' in table 'DtConfigExportStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtConfigExportStock.AlmacenInicialColumn) = value
            End Set
        End Property

        Public Property AlmacenFinal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtConfigExportStock.AlmacenFinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmacenFinal' in table 'DtConfigExportStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtConfigExportStock.AlmacenFinalColumn) = value
            End Set
        End Property

        Public Property Exportar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtConfigExportStock.ExportarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exportar' in table 'DtConfigExportStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtConfigExportStock.ExportarColumn) = value
            End Set
        End Property

        Public Function IsAlmacenInicialNull() As Boolean
            Return Me.IsNull(Me.tableDtConfigExportStock.AlmacenInicialColumn)
        End Function

        Public Sub SetAlmacenInicialNull()
            Me(Me.tableDtConfigExportStock.AlmacenInicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenFinalNull() As Boolean
            Return Me.IsNull(Me.tableDtConfigExportStock.AlmacenFinalColumn)
        End Function

        Public Sub SetAlmacenFinalNull()
            Me(Me.tableDtConfigExportStock.AlmacenFinalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExportarNull() As Boolean
            Return Me.IsNull(Me.tableDtConfigExportStock.ExportarColumn)
        End Function

        Public Sub SetExportarNull()
            Me(Me.tableDtConfigExportStock.ExportarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DtConfigExportStockRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtConfigExportStockRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtConfigExportStockRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtConfigExportStockRow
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
