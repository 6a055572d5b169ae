Option Strict Off
Option Explicit On

'Members of the typed DataSet DsRapportTAC that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsRapportTAC
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the single table in Tables. InitClass sets it on construction and
    ''' InitVars resets it after cloning, so it must always be the same object as
    ''' MyBase.Tables("RapportTAC").
    ''' </summary>
    Private tableRapportTAC As RapportTACDataTable

    ''' <summary>
    ''' Wraps InitClass in BeginInit and EndInit, so the DataSet is in its initializing state while
    ''' the table is created and added, and is marked complete only afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from property grids but serialized by content, so a designer writes the table's
    ''' contents instead of replacing the reference. It returns the cached field and does no lookup
    ''' by name, which is why Clone must call InitVars before the clone's property can be trusted.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RapportTAC() As RapportTACDataTable
        Get
            Return Me.tableRapportTAC
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema into a new DsRapportTAC. InitVars then rebinds the clone's
    ''' table field and its column fields by name to the objects inside the copy, so the clone's
    ''' RapportTAC never points at the source's table. The serialization mode is copied explicitly
    ''' so the clone writes its schema the same way the source does.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsRapportTAC = CType(MyBase.Clone,DsRapportTAC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that rebinds both the table reference and the table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Finds the table by the name "RapportTAC". If no table of that name exists, the field becomes
    ''' Nothing and column rebinding is skipped. Passing False rebinds only the table reference and
    ''' leaves its column fields untouched. If a table of that name exists but is a plain DataTable,
    ''' the cast throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRapportTAC = CType(MyBase.Tables("RapportTAC"),RapportTACDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRapportTAC) Is Nothing) Then
                Me.tableRapportTAC.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the name, prefix and namespace used when the DataSet is written as XML or schema, then
    ''' creates the one table. IncludeSchema keeps the schema in serialized output. The same table
    ''' object is stored in the field and added to MyBase.Tables, so both always refer to it.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsRapportTAC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRapportTAC.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRapportTAC = New RapportTACDataTable()
        MyBase.Tables.Add(Me.tableRapportTAC)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the row already cast to
    ''' RapportTACRow, together with the DataRowAction that caused the event.
    ''' </summary>
    Public Delegate Sub RapportTACRowChangeEventHandler(ByVal sender As Object, ByVal e As RapportTACRowChangeEvent)

    Partial Public Class RapportTACDataTable
        Inherits Global.System.Data.TypedTableBase(Of RapportTACRow)
        ''' <summary>
        ''' One cached reference per column. InitClass fills them on a new table and InitVars fills
        ''' them on a clone. Each row accessor reaches its column through the properties below,
        ''' which read these fields.
        ''' </summary>
        Private columnNum_envio As Global.System.Data.DataColumn
        Private columnFecha_Sistema As Global.System.Data.DataColumn
        Private columnCod_Terminal As Global.System.Data.DataColumn
        Private columnFecha_Datos As Global.System.Data.DataColumn
        Private columnVentas As Global.System.Data.DataColumn
        Private columnCompras As Global.System.Data.DataColumn
        Private columnInventarios As Global.System.Data.DataColumn
        Private columnStock As Global.System.Data.DataColumn
        Private columnPedidos As Global.System.Data.DataColumn
        Private columnCod_Local As Global.System.Data.DataColumn
        Private columnFabricacion As Global.System.Data.DataColumn
        Private columnComprobacionStock As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name is set before InitClass, so the table is already called "RapportTAC" when it is
        ''' added to a DataSet; InitVars depends on that name to find it. BeginInit and EndInit
        ''' bracket the column creation.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "RapportTAC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table and creates no columns, so every
        ''' column field stays Nothing until InitVars runs. The table must belong to a DataSet,
        ''' because table.DataSet is read here. CaseSensitive, Locale and Namespace are copied only
        ''' when they differ from the owning DataSet; Locales are compared by their ToString names.
        ''' </summary>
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

        ''' <summary>
        ''' Like the other column properties, it returns the cached field, which is correct on a
        ''' clone only after InitVars has rebound it.
        ''' </summary>
        Public ReadOnly Property Num_envioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_envio
            End Get
        End Property

        Public ReadOnly Property Fecha_SistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Sistema
            End Get
        End Property

        Public ReadOnly Property Cod_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Terminal
            End Get
        End Property

        Public ReadOnly Property Fecha_DatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Datos
            End Get
        End Property

        Public ReadOnly Property VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVentas
            End Get
        End Property

        Public ReadOnly Property ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompras
            End Get
        End Property

        Public ReadOnly Property InventariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventarios
            End Get
        End Property

        Public ReadOnly Property StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock
            End Get
        End Property

        Public ReadOnly Property PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidos
            End Get
        End Property

        Public ReadOnly Property Cod_LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Local
            End Get
        End Property

        Public ReadOnly Property FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFabricacion
            End Get
        End Property

        Public ReadOnly Property ComprobacionStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobacionStock
            End Get
        End Property

        ''' <summary>
        ''' Counts everything in Rows, including rows marked Deleted whose deletion has not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given index to RapportTACRow. The cast holds because
        ''' NewRowFromBuilder creates every row in this table. An index outside 0 to Count-1 throws
        ''' from the Rows indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As RapportTACRow
            Get
                Return CType(Me.Rows(index),RapportTACRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging after the base DataTable's own event, with the row already
        ''' typed.
        ''' </summary>
        Public Event RapportTACRowChanging As RapportTACRowChangeEventHandler

        Public Event RapportTACRowChanged As RapportTACRowChangeEventHandler

        Public Event RapportTACRowDeleting As RapportTACRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted, after the row has been marked Deleted. Reading its columns
        ''' through the typed accessors at that point fails, because a deleted row has no current
        ''' values.
        ''' </summary>
        Public Event RapportTACRowDeleted As RapportTACRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewRapportTACRow. The row must be detached and must not belong to
        ''' another table.
        ''' </summary>
        Public Overloads Sub AddRapportTACRow(ByVal row As RapportTACRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from twelve values in the exact order InitClass adds the columns: 0
        ''' Num_envio, 1 Fecha_Sistema, 2 Cod_Terminal, 3 Fecha_Datos, 4 to 8 the flags Ventas
        ''' through Pedidos, 9 Cod_Local, 10 Fabricacion, 11 ComprobacionStock. Every parameter is a
        ''' value type, so this overload can never leave a column null. To leave one empty, use
        ''' NewRapportTACRow and the SetXNull methods instead.
        ''' </summary>
        Public Overloads Function AddRapportTACRow( _
                    ByVal Num_envio As Decimal,  _
                    ByVal Fecha_Sistema As Date,  _
                    ByVal Cod_Terminal As Decimal,  _
                    ByVal Fecha_Datos As Date,  _
                    ByVal Ventas As Boolean,  _
                    ByVal Compras As Boolean,  _
                    ByVal Inventarios As Boolean,  _
                    ByVal Stock As Boolean,  _
                    ByVal Pedidos As Boolean,  _
                    ByVal Cod_Local As Decimal,  _
                    ByVal Fabricacion As Boolean,  _
                    ByVal ComprobacionStock As Boolean) As RapportTACRow
            Dim rowRapportTACRow As RapportTACRow = CType(Me.NewRow,RapportTACRow)
            ' Array position is column position. If this array and the column order in InitClass
            ' fall out of step, values land in the wrong columns or fail on a type mismatch, for
            ' example Ventas at index 2 going into the Decimal Cod_Terminal.
            Dim columnValuesArray() As Object = New Object() {Num_envio, Fecha_Sistema, Cod_Terminal, Fecha_Datos, Ventas, Compras, Inventarios, Stock, Pedidos, Cod_Local, Fabricacion, ComprobacionStock}
            rowRapportTACRow.ItemArray = columnValuesArray
            ' Adding fires RowChanging and RowChanged with action Add, so handlers see the row
            ' before this method returns it.
            Me.Rows.Add(rowRapportTACRow)
            Return rowRapportTACRow
        End Function

        ''' <summary>
        ''' After the base copy, InitVars rebinds the column fields by name to the columns the clone
        ''' actually holds, so the clone's accessors read its own columns and not those of any other
        ''' instance.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RapportTACDataTable = CType(MyBase.Clone,RapportTACDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Supplies the typed table whenever the base class needs a new empty instance, as it does
        ''' during Clone.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RapportTACDataTable()
        End Function

        ''' <summary>
        ''' Binds each field by column name. A name missing from Columns leaves its field Nothing,
        ''' and any later access through that field throws.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNum_envio = MyBase.Columns("Num_envio")
            Me.columnFecha_Sistema = MyBase.Columns("Fecha_Sistema")
            Me.columnCod_Terminal = MyBase.Columns("Cod_Terminal")
            Me.columnFecha_Datos = MyBase.Columns("Fecha_Datos")
            Me.columnVentas = MyBase.Columns("Ventas")
            Me.columnCompras = MyBase.Columns("Compras")
            Me.columnInventarios = MyBase.Columns("Inventarios")
            Me.columnStock = MyBase.Columns("Stock")
            Me.columnPedidos = MyBase.Columns("Pedidos")
            Me.columnCod_Local = MyBase.Columns("Cod_Local")
            Me.columnFabricacion = MyBase.Columns("Fabricacion")
            Me.columnComprobacionStock = MyBase.Columns("ComprobacionStock")
        End Sub

        ''' <summary>
        ''' Creates the twelve columns with fixed types: Decimal for Num_envio, Cod_Terminal and
        ''' Cod_Local, Date for the two date columns, and Boolean for the seven flags. None is given
        ''' an expression, key, default or AllowDBNull change, so a new row starts with every column
        ''' DBNull. The order of the Add calls sets the column positions that AddRapportTACRow
        ''' relies on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNum_envio = New Global.System.Data.DataColumn("Num_envio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_envio)
            Me.columnFecha_Sistema = New Global.System.Data.DataColumn("Fecha_Sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Sistema)
            Me.columnCod_Terminal = New Global.System.Data.DataColumn("Cod_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Terminal)
            Me.columnFecha_Datos = New Global.System.Data.DataColumn("Fecha_Datos", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Datos)
            Me.columnVentas = New Global.System.Data.DataColumn("Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVentas)
            Me.columnCompras = New Global.System.Data.DataColumn("Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompras)
            Me.columnInventarios = New Global.System.Data.DataColumn("Inventarios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventarios)
            Me.columnStock = New Global.System.Data.DataColumn("Stock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock)
            Me.columnPedidos = New Global.System.Data.DataColumn("Pedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidos)
            Me.columnCod_Local = New Global.System.Data.DataColumn("Cod_Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Local)
            Me.columnFabricacion = New Global.System.Data.DataColumn("Fabricacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFabricacion)
            Me.columnComprobacionStock = New Global.System.Data.DataColumn("ComprobacionStock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobacionStock)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with every column DBNull. It joins the table only when
        ''' passed to AddRapportTACRow.
        ''' </summary>
        Public Function NewRapportTACRow() As RapportTACRow
            Return CType(Me.NewRow,RapportTACRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, which is how every row of this table becomes a
        ''' RapportTACRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RapportTACRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RapportTACRow)
        End Function

        ''' <summary>
        ''' The base runs first, so the untyped RowChanged event fires before the typed one. Both
        ''' receive the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RapportTACRowChanged(Me, New RapportTACRowChangeEvent(CType(e.Row,RapportTACRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing handlers run before the change is applied, and an exception thrown from either
        ''' event propagates to the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RapportTACRowChanging(Me, New RapportTACRowChangeEvent(CType(e.Row,RapportTACRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order as the other overrides: base event first, then the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RapportTACRowDeleted(Me, New RapportTACRowChangeEvent(CType(e.Row,RapportTACRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting handlers still see the row's current values, which are gone once RowDeleted
        ''' fires.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RapportTACRowDeleting(Me, New RapportTACRowChangeEvent(CType(e.Row,RapportTACRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once. The row leaves the table
        ''' entirely, and no Deleted state remains for a later update to send to a database.
        ''' </summary>
        Public Sub RemoveRapportTACRow(ByVal row As RapportTACRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RapportTACRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table is cached at construction, so each accessor reaches the column fields
        ''' without casting Table every time.
        ''' </summary>
        Private tableRapportTAC As RapportTACDataTable

        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder, so the cast of Table to
        ''' RapportTACDataTable holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRapportTAC = CType(Me.Table,RapportTACDataTable)
        End Sub

        ''' <summary>
        ''' If the value is DBNull, the cast to Decimal throws InvalidCastException, which is
        ''' rewrapped as a StrongTypingException that names the column. When the column may be
        ''' empty, call IsNum_envioNull first.
        ''' </summary>
        Public Property Num_envio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.Num_envioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_envio' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is a Decimal, so this setter cannot store null; SetNum_envioNull does
                ' that. Like any column write, it raises the table's row-change events.
                Me(Me.tableRapportTAC.Num_envioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for a Date column. For example, a row from NewRapportTACRow that was never
        ''' given a Fecha_Sistema throws here rather than returning a default date.
        ''' </summary>
        Public Property Fecha_Sistema() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.Fecha_SistemaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Sistema' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.Fecha_SistemaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Terminal follows the Decimal pattern: read it only after IsCod_TerminalNull returns
        ''' False.
        ''' </summary>
        Public Property Cod_Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.Cod_TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Terminal' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.Cod_TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha_Datos() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.Fecha_DatosColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Datos' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.Fecha_DatosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull flag is not read as False; it throws. Use IsVentasNull to tell an unset flag
        ''' from False.
        ''' </summary>
        Public Property Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ventas' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same flag pattern: unset throws, and False is returned only if False was actually
        ''' stored.
        ''' </summary>
        Public Property Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compras' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.ComprasColumn) = value
            End Set
        End Property

        Public Property Inventarios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.InventariosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventarios' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.InventariosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stock and ComprobacionStock are separate Boolean columns, and each is read and set on
        ''' its own.
        ''' </summary>
        Public Property Stock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.StockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.StockColumn) = value
            End Set
        End Property

        Public Property Pedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.PedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedidos' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.PedidosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Local is column index 9 in AddRapportTACRow's value array, between Pedidos and
        ''' Fabricacion.
        ''' </summary>
        Public Property Cod_Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.Cod_LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Local' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.Cod_LocalColumn) = value
            End Set
        End Property

        Public Property Fabricacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.FabricacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fabricacion' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.FabricacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the last column, index 11, so it is the last value in AddRapportTACRow's array.
        ''' </summary>
        Public Property ComprobacionStock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTAC.ComprobacionStockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComprobacionStock' in table 'RapportTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTAC.ComprobacionStockColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True for a new row until the column is given a value, and again after
        ''' SetNum_envioNull.
        ''' </summary>
        Public Function IsNum_envioNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.Num_envioColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull is the only way to empty a column through this class, because every
        ''' setter takes a value type. It raises the same change events as a setter.
        ''' </summary>
        Public Sub SetNum_envioNull()
            Me(Me.tableRapportTAC.Num_envioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_SistemaNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.Fecha_SistemaColumn)
        End Function

        Public Sub SetFecha_SistemaNull()
            Me(Me.tableRapportTAC.Fecha_SistemaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_TerminalNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.Cod_TerminalColumn)
        End Function

        Public Sub SetCod_TerminalNull()
            Me(Me.tableRapportTAC.Cod_TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_DatosNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.Fecha_DatosColumn)
        End Function

        Public Sub SetFecha_DatosNull()
            Me(Me.tableRapportTAC.Fecha_DatosColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Needed before reading Ventas whenever the column may be unset, since the Ventas getter
        ''' throws on DBNull.
        ''' </summary>
        Public Function IsVentasNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.VentasColumn)
        End Function

        Public Sub SetVentasNull()
            Me(Me.tableRapportTAC.VentasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComprasNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.ComprasColumn)
        End Function

        Public Sub SetComprasNull()
            Me(Me.tableRapportTAC.ComprasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInventariosNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.InventariosColumn)
        End Function

        Public Sub SetInventariosNull()
            Me(Me.tableRapportTAC.InventariosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.StockColumn)
        End Function

        Public Sub SetStockNull()
            Me(Me.tableRapportTAC.StockColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPedidosNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.PedidosColumn)
        End Function

        Public Sub SetPedidosNull()
            Me(Me.tableRapportTAC.PedidosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_LocalNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.Cod_LocalColumn)
        End Function

        Public Sub SetCod_LocalNull()
            Me(Me.tableRapportTAC.Cod_LocalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFabricacionNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.FabricacionColumn)
        End Function

        Public Sub SetFabricacionNull()
            Me(Me.tableRapportTAC.FabricacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComprobacionStockNull() As Boolean
            Return Me.IsNull(Me.tableRapportTAC.ComprobacionStockColumn)
        End Function

        ''' <summary>
        ''' After this call, ComprobacionStock throws on read until it is given a value again.
        ''' </summary>
        Public Sub SetComprobacionStockNull()
            Me(Me.tableRapportTAC.ComprobacionStockColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries the typed row and its action into the four typed events. Both are fixed at
    ''' construction and read-only afterwards.
    ''' </summary>
    Public Class RapportTACRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RapportTACRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row is stored as given, so handlers receive the same RapportTACRow instance that is
        ''' in the table.
        ''' </summary>
        Public Sub New(ByVal row As RapportTACRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As RapportTACRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers what happened to the row, for example Add when it comes from
        ''' AddRapportTACRow or Delete when it is removed.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
