Option Strict Off
Option Explicit On

'Members of the typed DataSet DsRapportTEC that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsRapportTEC
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the set's only table. InitClass creates it, and InitVars reads it again from
    ''' Tables by the name "RapportTEC". That is why, after Clone, the clone's field points at the
    ''' clone's own table and not at this instance's.
    ''' </summary>
    Private tableRapportTEC As RapportTECDataTable

    ''' <summary>
    ''' Brackets InitClass between BeginInit and EndInit so the table and its columns are added as
    ''' one initialization step. A new set therefore starts with one empty RapportTEC table of
    ''' eleven columns and no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(False) keeps the table out of property grids. Content visibility makes code
    ''' serialization write the table's contents rather than assign the property itself.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RapportTEC() As RapportTECDataTable
        Get
            ' Returns the cached field with no lookup. Removing the table from Tables does not by
            ' itself change what this property returns, because nothing in this class calls
            ' InitVars when the Tables collection changes.
            Return Me.tableRapportTEC
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure without any rows. InitVars then rebinds tableRapportTEC
    ''' and its column fields to the objects the clone holds, and the schema serialization mode is
    ''' carried across. The result is typed as DataSet, so callers cast it back to DsRapportTEC to
    ''' reach the RapportTEC property.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsRapportTEC = CType(MyBase.Clone,DsRapportTEC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True): refreshes the table field and, through the table's own
    ''' InitVars, every column field.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False only the DataSet's table field is refreshed; the table's column fields
    ''' keep whatever they held before.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If no table named "RapportTEC" exists, the lookup yields Nothing and the field becomes
        ' Nothing. If a table of that name exists but is a plain DataTable, the CType throws
        ' InvalidCastException.
        Me.tableRapportTEC = CType(MyBase.Tables("RapportTEC"),RapportTECDataTable)
        If (initTable = true) Then
            ' Guards the missing-table case above, so the column refresh is skipped rather than
            ' called on Nothing.
            If (Not (Me.tableRapportTEC) Is Nothing) Then
                Me.tableRapportTEC.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's name, XML prefix and namespace before the table is created.
    ''' EnforceConstraints True switches constraint checking on, although RapportTEC itself declares
    ''' no key or unique constraint, only typed columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsRapportTEC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRapportTEC.xsd"
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized copies of the set carry the schema along with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's constructor has already built all eleven columns, so the schema is complete
        ' when the table joins Tables.
        Me.tableRapportTEC = New RapportTECDataTable()
        MyBase.Tables.Add(Me.tableRapportTEC)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events. The e argument carries the row, already cast
    ''' to RapportTECRow, together with the DataRowAction from the untyped event.
    ''' </summary>
    Public Delegate Sub RapportTECRowChangeEventHandler(ByVal sender As Object, ByVal e As RapportTECRowChangeEvent)

    Partial Public Class RapportTECDataTable
        Inherits Global.System.Data.TypedTableBase(Of RapportTECRow)
        ''' <summary>
        ''' Each column field is set in two places: by InitClass when the column is created, and by
        ''' InitVars when columns are looked up by name after a clone. The order in InitClass fixes
        ''' ItemArray positions: Num_recepcion is index 0 and Fabricacion is index 10.
        ''' </summary>
        Private columnNum_recepcion As Global.System.Data.DataColumn
        Private columnFecha_Sistema As Global.System.Data.DataColumn
        Private columnCod_Terminal As Global.System.Data.DataColumn
        Private columnCod_Local As Global.System.Data.DataColumn
        Private columnFecha_Datos As Global.System.Data.DataColumn
        Private columnVentas As Global.System.Data.DataColumn
        Private columnCompras As Global.System.Data.DataColumn
        Private columnInventarios As Global.System.Data.DataColumn
        Private columnStock As Global.System.Data.DataColumn
        Private columnPedidos As Global.System.Data.DataColumn
        Private columnFabricacion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before InitClass so the table is called "RapportTEC", the exact name the
        ''' DataSet's InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "RapportTEC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies an existing table's settings only; no columns or rows are copied. CaseSensitive,
        ''' Locale and Namespace are taken only where the source table differs from its DataSet, so
        ''' values that merely follow the DataSet stay inherited. The table argument must belong to
        ''' a DataSet, or these comparisons throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, so two CultureInfo objects for the same culture count
            ' as equal and Locale is left alone.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached field. Every row property indexes through these
        ''' accessors, so the fields must have been refreshed by InitVars after a clone; otherwise
        ''' rows would index columns that belong to another table.
        ''' </summary>
        Public ReadOnly Property Num_recepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_recepcion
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

        Public ReadOnly Property Cod_LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Local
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

        Public ReadOnly Property FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFabricacion
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, from 0 to Count - 1, not a Num_recepcion value. An
        ''' index out of range raises IndexOutOfRangeException from the row collection. The cast
        ''' cannot fail, because NewRowFromBuilder makes every row a RapportTECRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As RapportTECRow
            Get
                Return CType(Me.Rows(index),RapportTECRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events, each raised from the matching OnRow override further down, after the
        ''' untyped DataTable event of the same kind.
        ''' </summary>
        Public Event RapportTECRowChanging As RapportTECRowChangeEventHandler

        Public Event RapportTECRowChanged As RapportTECRowChangeEventHandler

        Public Event RapportTECRowDeleting As RapportTECRowChangeEventHandler

        Public Event RapportTECRowDeleted As RapportTECRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that is already built, usually one from NewRapportTECRow. A row already in a
        ''' table raises ArgumentException from Rows.Add.
        ''' </summary>
        Public Overloads Sub AddRapportTECRow(ByVal row As RapportTECRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. Every column receives a value, so unlike a row from
        ''' NewRapportTECRow none of them starts as DBNull.
        ''' </summary>
        Public Overloads Function AddRapportTECRow( _
                    ByVal Num_recepcion As Decimal,  _
                    ByVal Fecha_Sistema As Date,  _
                    ByVal Cod_Terminal As Decimal,  _
                    ByVal Cod_Local As Decimal,  _
                    ByVal Fecha_Datos As Date,  _
                    ByVal Ventas As Boolean,  _
                    ByVal Compras As Boolean,  _
                    ByVal Inventarios As Boolean,  _
                    ByVal Stock As Boolean,  _
                    ByVal Pedidos As Boolean,  _
                    ByVal Fabricacion As Boolean) As RapportTECRow
            Dim rowRapportTECRow As RapportTECRow = CType(Me.NewRow,RapportTECRow)
            ' The array order must match the column order set in InitClass. For example, the sixth
            ' value, Ventas, lands in column index 5. Swapping two Boolean arguments still
            ' compiles but stores the flags in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Num_recepcion, Fecha_Sistema, Cod_Terminal, Cod_Local, Fecha_Datos, Ventas, Compras, Inventarios, Stock, Pedidos, Fabricacion}
            rowRapportTECRow.ItemArray = columnValuesArray
            ' Rows.Add raises RowChanging and RowChanged with action Add, and through the
            ' overrides below the typed events too.
            Me.Rows.Add(rowRapportTECRow)
            Return rowRapportTECRow
        End Function

        ''' <summary>
        ''' The base Clone builds its copy through CreateInstance and copies the columns without
        ''' rows. InitVars then rebinds each column field by name to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RapportTECDataTable = CType(MyBase.Clone,RapportTECDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base when it needs a fresh instance, for example in Clone, so copies are
        ''' RapportTECDataTable rather than plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RapportTECDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name. A name with no matching column leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNum_recepcion = MyBase.Columns("Num_recepcion")
            Me.columnFecha_Sistema = MyBase.Columns("Fecha_Sistema")
            Me.columnCod_Terminal = MyBase.Columns("Cod_Terminal")
            Me.columnCod_Local = MyBase.Columns("Cod_Local")
            Me.columnFecha_Datos = MyBase.Columns("Fecha_Datos")
            Me.columnVentas = MyBase.Columns("Ventas")
            Me.columnCompras = MyBase.Columns("Compras")
            Me.columnInventarios = MyBase.Columns("Inventarios")
            Me.columnStock = MyBase.Columns("Stock")
            Me.columnPedidos = MyBase.Columns("Pedidos")
            Me.columnFabricacion = MyBase.Columns("Fabricacion")
        End Sub

        ''' <summary>
        ''' Creates eleven columns that all accept DBNull, with no default values, keys or unique
        ''' constraints. Num_recepcion, Cod_Terminal and Cod_Local are Decimal, the two Fecha_
        ''' columns are Date, and the last six are Boolean. MappingType.Element writes each column
        ''' as a child element in XML.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNum_recepcion = New Global.System.Data.DataColumn("Num_recepcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_recepcion)
            Me.columnFecha_Sistema = New Global.System.Data.DataColumn("Fecha_Sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Sistema)
            Me.columnCod_Terminal = New Global.System.Data.DataColumn("Cod_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Terminal)
            Me.columnCod_Local = New Global.System.Data.DataColumn("Cod_Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Local)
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
            Me.columnFabricacion = New Global.System.Data.DataColumn("Fabricacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFabricacion)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. It joins Rows only when it is passed to
        ''' AddRapportTECRow.
        ''' </summary>
        Public Function NewRapportTECRow() As RapportTECRow
            Return CType(Me.NewRow,RapportTECRow)
        End Function

        ''' <summary>
        ''' NewRow calls this to create rows, so every row in this table is a RapportTECRow. That is
        ''' what lets the casts in Item and in the event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RapportTECRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RapportTECRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so handlers of the untyped RowChanged event run before handlers of
        ''' RapportTECRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RapportTECRowChanged(Me, New RapportTECRowChangeEvent(CType(e.Row,RapportTECRow), e.Action))
        End Sub

        ''' <summary>
        ''' If a RowChanging handler throws, the exception leaves this method, the change is not
        ''' applied, and RapportTECRowChanging is not raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RapportTECRowChanging(Me, New RapportTECRowChangeEvent(CType(e.Row,RapportTECRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row passed here is already in the Deleted state, so reading its typed properties
        ''' fails; only its original version can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RapportTECRowDeleted(Me, New RapportTECRowChangeEvent(CType(e.Row,RapportTECRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's current values are still
        ''' readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RapportTECRowDeleting(Me, New RapportTECRowChangeEvent(CType(e.Row,RapportTECRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once, as Delete followed by AcceptChanges would, so no
        ''' pending deletion is left for an adapter to send. Call Delete on the row when the
        ''' deletion has to reach the database.
        ''' </summary>
        Public Sub RemoveRapportTECRow(ByVal row As RapportTECRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RapportTECRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Caches the typed owning table, so each property can reach its column without casting
        ''' Table on every access.
        ''' </summary>
        Private tableRapportTEC As RapportTECDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder calls this constructor, so the cast always finds a
        ''' RapportTECDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRapportTEC = CType(Me.Table,RapportTECDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull cell fails the cast with InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as its inner exception; check
        ''' IsNum_recepcionNull before reading. The setter accepts any Decimal, and
        ''' SetNum_recepcionNull clears the value.
        ''' </summary>
        Public Property Num_recepcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.Num_recepcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_recepcion' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.Num_recepcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for a Date column: reading an unset Fecha_Sistema throws, rather than
        ''' returning a default date.
        ''' </summary>
        Public Property Fecha_Sistema() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.Fecha_SistemaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Sistema' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.Fecha_SistemaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Terminal and Cod_Local are plain Decimal columns; nothing in this table links them
        ''' to other data.
        ''' </summary>
        Public Property Cod_Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.Cod_TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Terminal' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.Cod_TerminalColumn) = value
            End Set
        End Property

        Public Property Cod_Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.Cod_LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Local' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.Cod_LocalColumn) = value
            End Set
        End Property

        Public Property Fecha_Datos() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.Fecha_DatosColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Datos' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.Fecha_DatosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws on DBNull instead of returning False, so an unset flag and a False flag stay
        ''' distinct; IsVentasNull tells the two apart. The other five Boolean properties behave the
        ''' same way.
        ''' </summary>
        Public Property Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ventas' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.VentasColumn) = value
            End Set
        End Property

        Public Property Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compras' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.ComprasColumn) = value
            End Set
        End Property

        Public Property Inventarios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.InventariosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventarios' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.InventariosColumn) = value
            End Set
        End Property

        Public Property Stock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.StockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.StockColumn) = value
            End Set
        End Property

        Public Property Pedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.PedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedidos' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.PedidosColumn) = value
            End Set
        End Property

        Public Property Fabricacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportTEC.FabricacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fabricacion' in table 'RapportTEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportTEC.FabricacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True while the cell holds DBNull, as it does in any row from NewRapportTECRow until a
        ''' value is set.
        ''' </summary>
        Public Function IsNum_recepcionNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.Num_recepcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the column accepts because it allows nulls. Reading Num_recepcion
        ''' afterwards throws StrongTypingException.
        ''' </summary>
        Public Sub SetNum_recepcionNull()
            Me(Me.tableRapportTEC.Num_recepcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_SistemaNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.Fecha_SistemaColumn)
        End Function

        Public Sub SetFecha_SistemaNull()
            Me(Me.tableRapportTEC.Fecha_SistemaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_TerminalNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.Cod_TerminalColumn)
        End Function

        Public Sub SetCod_TerminalNull()
            Me(Me.tableRapportTEC.Cod_TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_LocalNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.Cod_LocalColumn)
        End Function

        Public Sub SetCod_LocalNull()
            Me(Me.tableRapportTEC.Cod_LocalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_DatosNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.Fecha_DatosColumn)
        End Function

        Public Sub SetFecha_DatosNull()
            Me(Me.tableRapportTEC.Fecha_DatosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsVentasNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.VentasColumn)
        End Function

        Public Sub SetVentasNull()
            Me(Me.tableRapportTEC.VentasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComprasNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.ComprasColumn)
        End Function

        Public Sub SetComprasNull()
            Me(Me.tableRapportTEC.ComprasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInventariosNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.InventariosColumn)
        End Function

        Public Sub SetInventariosNull()
            Me(Me.tableRapportTEC.InventariosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.StockColumn)
        End Function

        Public Sub SetStockNull()
            Me(Me.tableRapportTEC.StockColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPedidosNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.PedidosColumn)
        End Function

        Public Sub SetPedidosNull()
            Me(Me.tableRapportTEC.PedidosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFabricacionNull() As Boolean
            Return Me.IsNull(Me.tableRapportTEC.FabricacionColumn)
        End Function

        Public Sub SetFabricacionNull()
            Me(Me.tableRapportTEC.FabricacionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments that pair a typed row with its DataRowAction. Both values are fixed at
    ''' construction and are read-only afterwards.
    ''' </summary>
    Public Class RapportTECRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RapportTECRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Neither argument is checked, so a Nothing row is passed through to handlers unchanged.
        ''' </summary>
        Public Sub New(ByVal row As RapportTECRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As RapportTECRow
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
