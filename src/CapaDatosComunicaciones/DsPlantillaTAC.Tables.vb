Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPlantillaTAC that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPlantillaTAC
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' This field caches the dataset's only table. InitClass sets it when a new dataset is built,
    ''' and InitVars sets it again when the table is looked up by name, as Clone does.
    ''' </summary>
    Private tablePlantillaTAC As PlantillaTACDataTable

    ''' <summary>
    ''' BeginInit and EndInit wrap InitClass, so the name, namespace, constraint flag and table are
    ''' all set up inside one initialisation before the dataset is used.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from property grids. Content visibility tells the designer
    ''' to serialize what the table holds, not the table reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillaTAC() As PlantillaTACDataTable
        Get
            Return Me.tablePlantillaTAC
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema without the rows. InitVars then looks the table up again in
    ''' the clone's own Tables collection, so the clone's cached field and column fields point at
    ''' its own table. SchemaSerializationMode is copied across separately, so the clone serializes
    ''' its schema the same way as this dataset.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPlantillaTAC = CType(MyBase.Clone,DsPlantillaTAC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' This overload passes True, so both the table reference and the table's column fields are
    ''' refreshed.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Tables("PlantillaTAC") returns Nothing when no table has that name, and the field then
    ''' becomes Nothing. If initTable is False, only the dataset's reference is refreshed, and the
    ''' column fields inside the table are left as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePlantillaTAC = CType(MyBase.Tables("PlantillaTAC"),PlantillaTACDataTable)
        If (initTable = true) Then
            ' This guard means a dataset without the table only ends up with a Nothing field. No
            ' NullReferenceException is thrown.
            If (Not (Me.tablePlantillaTAC) Is Nothing) Then
                Me.tablePlantillaTAC.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' IncludeSchema writes the schema along with the data when the dataset is serialized.
    ''' EnforceConstraints is True, but InitClass defines no keys or constraints on the table, so no
    ''' checks come from it here.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsPlantillaTAC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPlantillaTAC.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePlantillaTAC = New PlantillaTACDataTable()
        MyBase.Tables.Add(Me.tablePlantillaTAC)
    End Sub

    ''' <summary>
    ''' All four typed row events share this signature. The handler gets the row already cast to
    ''' PlantillaTACRow.
    ''' </summary>
    Public Delegate Sub PlantillaTACRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillaTACRowChangeEvent)

    Partial Public Class PlantillaTACDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaTACRow)
        ''' <summary>
        ''' The seventeen column fields are set either by InitClass, when a new table builds its
        ''' columns, or by InitVars, when the columns already exist and are looked up by name. Until
        ''' one of them runs, the column properties return Nothing.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnTipo As Global.System.Data.DataColumn
        Private columnRuta As Global.System.Data.DataColumn
        Private columnCompras As Global.System.Data.DataColumn
        Private columnPedidos As Global.System.Data.DataColumn
        Private columnInventarios As Global.System.Data.DataColumn
        Private columnStock As Global.System.Data.DataColumn
        Private columnControlP As Global.System.Data.DataColumn
        Private columnMensaje As Global.System.Data.DataColumn
        Private columnComStock As Global.System.Data.DataColumn
        Private columnRegularizaciones As Global.System.Data.DataColumn
        Private columnTraspasos As Global.System.Data.DataColumn
        Private columnPedidosCompra As Global.System.Data.DataColumn
        Private columnFacturasCompra As Global.System.Data.DataColumn
        Private columnFabricacion As Global.System.Data.DataColumn
        Private columnAcumularNoEnviados As Global.System.Data.DataColumn

        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass, so all seventeen columns are added in one
        ''' initialisation.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillaTAC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' This constructor copies the settings of an existing table but does not call InitClass,
        ''' so it creates no columns. It reads table.DataSet, so the table passed in must belong to
        ''' a dataset, or a NullReferenceException is thrown. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the dataset's own values. Otherwise the new table
        ''' keeps its default. Prefix and MinimumCapacity are always copied.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, a table set to "es-ES" in
            ' a dataset set to "en-US" gives two different strings, so the table's locale is
            ' copied.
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
        ''' Each column property returns the cached field. It does not look the column up by name,
        ''' so it is only correct after InitClass or InitVars has set the field.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompras
            End Get
        End Property

        Public ReadOnly Property PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidos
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

        Public ReadOnly Property ControlPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlP
            End Get
        End Property

        Public ReadOnly Property MensajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensaje
            End Get
        End Property

        Public ReadOnly Property ComStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComStock
            End Get
        End Property

        Public ReadOnly Property RegularizacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularizaciones
            End Get
        End Property

        Public ReadOnly Property TraspasosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasos
            End Get
        End Property

        Public ReadOnly Property PedidosCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidosCompra
            End Get
        End Property

        Public ReadOnly Property FacturasCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturasCompra
            End Get
        End Property

        Public ReadOnly Property FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFabricacion
            End Get
        End Property

        Public ReadOnly Property AcumularNoEnviadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcumularNoEnviados
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count, so it includes rows marked as deleted that have not been accepted
        ''' yet.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The row is cast to PlantillaTACRow. An index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillaTACRow
            Get
                Return CType(Me.Rows(index),PlantillaTACRow)
            End Get
        End Property

        ''' <summary>
        ''' Changing and Deleting are raised before the change is applied, and Changed and Deleted
        ''' after it. See the four On* overrides.
        ''' </summary>
        Public Event PlantillaTACRowChanging As PlantillaTACRowChangeEventHandler

        Public Event PlantillaTACRowChanged As PlantillaTACRowChangeEventHandler

        Public Event PlantillaTACRowDeleting As PlantillaTACRowChangeEventHandler

        Public Event PlantillaTACRowDeleted As PlantillaTACRowChangeEventHandler

        ''' <summary>
        ''' The row should come from NewPlantillaTACRow on this table. Rows.Add throws if the row
        ''' belongs to another table or is already in this one.
        ''' </summary>
        Public Overloads Sub AddPlantillaTACRow(ByVal row As PlantillaTACRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The values go in by position, so the array below must keep the same order as the columns
        ''' in InitClass. For example, Codigo goes to index 0, Tipo to index 2, Mensaje to index 9
        ''' and AcumularNoEnviados to index 16. The Boolean, Decimal and Short parameters cannot
        ''' carry DBNull, so to store a null in those columns, call the matching Set...Null method
        ''' after the row is added.
        ''' </summary>
        Public Overloads Function AddPlantillaTACRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Tipo As Short,  _
                    ByVal Ruta As String,  _
                    ByVal Compras As Boolean,  _
                    ByVal Pedidos As Boolean,  _
                    ByVal Inventarios As Boolean,  _
                    ByVal Stock As Boolean,  _
                    ByVal ControlP As Boolean,  _
                    ByVal Mensaje As String,  _
                    ByVal ComStock As Boolean,  _
                    ByVal Regularizaciones As Boolean,  _
                    ByVal Traspasos As Boolean,  _
                    ByVal PedidosCompra As Boolean,  _
                    ByVal FacturasCompra As Boolean,  _
                    ByVal Fabricacion As Boolean,  _
                    ByVal AcumularNoEnviados As Boolean) As PlantillaTACRow
            Dim rowPlantillaTACRow As PlantillaTACRow = CType(Me.NewRow,PlantillaTACRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Tipo, Ruta, Compras, Pedidos, Inventarios, Stock, ControlP, Mensaje, ComStock, Regularizaciones, Traspasos, PedidosCompra, FacturasCompra, Fabricacion, AcumularNoEnviados}
            ' Setting ItemArray fills every column in one step before the row is attached, so
            ' adding the row raises only the add events and no per-column change events.
            rowPlantillaTACRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantillaTACRow)
            Return rowPlantillaTACRow
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies the columns. InitVars
        ''' then points the copy's column fields at its own columns, not at the columns of this
        ''' table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillaTACDataTable = CType(MyBase.Clone,PlantillaTACDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed table here means that the copies made by the base class are
        ''' PlantillaTACDataTable, so the cast in Clone works.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillaTACDataTable()
        End Function

        ''' <summary>
        ''' The columns are looked up by exact name. A column that is not found leaves its field as
        ''' Nothing, and later reads through that column's property or row accessor then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnCompras = MyBase.Columns("Compras")
            Me.columnPedidos = MyBase.Columns("Pedidos")
            Me.columnInventarios = MyBase.Columns("Inventarios")
            Me.columnStock = MyBase.Columns("Stock")
            Me.columnControlP = MyBase.Columns("ControlP")
            Me.columnMensaje = MyBase.Columns("Mensaje")
            Me.columnComStock = MyBase.Columns("ComStock")
            Me.columnRegularizaciones = MyBase.Columns("Regularizaciones")
            Me.columnTraspasos = MyBase.Columns("Traspasos")
            Me.columnPedidosCompra = MyBase.Columns("PedidosCompra")
            Me.columnFacturasCompra = MyBase.Columns("FacturasCompra")
            Me.columnFabricacion = MyBase.Columns("Fabricacion")
            Me.columnAcumularNoEnviados = MyBase.Columns("AcumularNoEnviados")
        End Sub

        ''' <summary>
        ''' The order of the Add calls sets each column's position in ItemArray, which
        ''' AddPlantillaTACRow depends on. None of the columns sets AllowDBNull to False or a
        ''' default value, so every column, Codigo included, accepts DBNull and a new row starts
        ''' with all values null.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnCompras = New Global.System.Data.DataColumn("Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompras)
            Me.columnPedidos = New Global.System.Data.DataColumn("Pedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidos)
            Me.columnInventarios = New Global.System.Data.DataColumn("Inventarios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventarios)
            Me.columnStock = New Global.System.Data.DataColumn("Stock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock)
            Me.columnControlP = New Global.System.Data.DataColumn("ControlP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlP)
            Me.columnMensaje = New Global.System.Data.DataColumn("Mensaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensaje)
            Me.columnComStock = New Global.System.Data.DataColumn("ComStock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComStock)
            Me.columnRegularizaciones = New Global.System.Data.DataColumn("Regularizaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularizaciones)
            Me.columnTraspasos = New Global.System.Data.DataColumn("Traspasos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasos)
            Me.columnPedidosCompra = New Global.System.Data.DataColumn("PedidosCompra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidosCompra)
            Me.columnFacturasCompra = New Global.System.Data.DataColumn("FacturasCompra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturasCompra)
            Me.columnFabricacion = New Global.System.Data.DataColumn("Fabricacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFabricacion)
            Me.columnAcumularNoEnviados = New Global.System.Data.DataColumn("AcumularNoEnviados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcumularNoEnviados)
        End Sub

        ''' <summary>
        ''' The row is detached until it is passed to AddPlantillaTACRow. Until then, its column
        ''' values are not part of the table.
        ''' </summary>
        Public Function NewPlantillaTACRow() As PlantillaTACRow
            Return CType(Me.NewRow,PlantillaTACRow)
        End Function

        ''' <summary>
        ''' NewRow calls this override, so every row this table creates is a PlantillaTACRow. The
        ''' casts in Item and the events depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillaTACRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillaTACRow)
        End Function

        ''' <summary>
        ''' The base handler runs first and raises the untyped RowChanged event. The typed event
        ''' follows with the same row and action. The same order holds in the next three overrides.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillaTACRowChanged(Me, New PlantillaTACRowChangeEvent(CType(e.Row,PlantillaTACRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillaTACRowChanging(Me, New PlantillaTACRowChangeEvent(CType(e.Row,PlantillaTACRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillaTACRowDeleted(Me, New PlantillaTACRowChangeEvent(CType(e.Row,PlantillaTACRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillaTACRowDeleting(Me, New PlantillaTACRowChangeEvent(CType(e.Row,PlantillaTACRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely and does not mark it as deleted. A
        ''' later adapter update therefore sends no delete for it. Use the row's Delete method when
        ''' the database row should be removed.
        ''' </summary>
        Public Sub RemovePlantillaTACRow(ByVal row As PlantillaTACRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlantillaTACRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The row keeps its owning table so that each accessor can reach its column objects
        ''' without a lookup by name.
        ''' </summary>
        Private tablePlantillaTAC As PlantillaTACDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the base constructor from the builder, so the cast always
            ' finds the table that is creating this row.
            Me.tablePlantillaTAC = CType(Me.Table,PlantillaTACDataTable)
        End Sub

        ''' <summary>
        ''' A column holding DBNull makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException. Call IsCodigoNull before reading if the value may be missing.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting a value on a row that is in the table raises the table's RowChanging and
                ' RowChanged events with the Change action. The same applies to every setter
                ' below.
                Me(Me.tablePlantillaTAC.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This has the same DBNull guard as Codigo. A null description raises
        ''' StrongTypingException, so it does not return Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The stored value is a Short. Any number assigned through the setter is converted to the
        ''' column type by the column.
        ''' </summary>
        Public Property Tipo() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.TipoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.TipoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull value throws here. Use IsRutaNull to tell an unset value from an empty
        ''' string.
        ''' </summary>
        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.RutaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Boolean accessors from here down all work the same way. A DBNull value raises
        ''' StrongTypingException and is never read as False.
        ''' </summary>
        Public Property Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compras' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.ComprasColumn) = value
            End Set
        End Property

        Public Property Pedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.PedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedidos' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.PedidosColumn) = value
            End Set
        End Property

        Public Property Inventarios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.InventariosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventarios' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.InventariosColumn) = value
            End Set
        End Property

        Public Property Stock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.StockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.StockColumn) = value
            End Set
        End Property

        Public Property ControlP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.ControlPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlP' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.ControlPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Mensaje is a String, like Descripcion and Ruta. It has the same DBNull rule, so check
        ''' IsMensajeNull before reading.
        ''' </summary>
        Public Property Mensaje() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.MensajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mensaje' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.MensajeColumn) = value
            End Set
        End Property

        Public Property ComStock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.ComStockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComStock' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.ComStockColumn) = value
            End Set
        End Property

        Public Property Regularizaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.RegularizacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regularizaciones' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.RegularizacionesColumn) = value
            End Set
        End Property

        Public Property Traspasos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.TraspasosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Traspasos' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.TraspasosColumn) = value
            End Set
        End Property

        Public Property PedidosCompra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.PedidosCompraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedidosCompra' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.PedidosCompraColumn) = value
            End Set
        End Property

        Public Property FacturasCompra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.FacturasCompraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacturasCompra' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.FacturasCompraColumn) = value
            End Set
        End Property

        Public Property Fabricacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.FabricacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fabricacion' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.FabricacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the last column, matching position 16 in the ItemArray order set by InitClass.
        ''' </summary>
        Public Property AcumularNoEnviados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaTAC.AcumularNoEnviadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcumularNoEnviados' in table 'PlantillaTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaTAC.AcumularNoEnviadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null function checks the column for DBNull without reading the value, so it
        ''' never throws StrongTypingException the way the typed getter does.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.CodigoColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull is accepted because every column allows null. Afterwards, reading Codigo
        ''' throws until a value is assigned again.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tablePlantillaTAC.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePlantillaTAC.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tablePlantillaTAC.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRutaNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.RutaColumn)
        End Function

        Public Sub SetRutaNull()
            Me(Me.tablePlantillaTAC.RutaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This pair works like the Codigo pair. Set clears the flag to DBNull, which is a separate
        ''' state from False.
        ''' </summary>
        Public Function IsComprasNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.ComprasColumn)
        End Function

        Public Sub SetComprasNull()
            Me(Me.tablePlantillaTAC.ComprasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPedidosNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.PedidosColumn)
        End Function

        Public Sub SetPedidosNull()
            Me(Me.tablePlantillaTAC.PedidosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInventariosNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.InventariosColumn)
        End Function

        Public Sub SetInventariosNull()
            Me(Me.tablePlantillaTAC.InventariosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.StockColumn)
        End Function

        Public Sub SetStockNull()
            Me(Me.tablePlantillaTAC.StockColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlPNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.ControlPColumn)
        End Function

        Public Sub SetControlPNull()
            Me(Me.tablePlantillaTAC.ControlPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMensajeNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.MensajeColumn)
        End Function

        Public Sub SetMensajeNull()
            ' Clearing Mensaje stores DBNull, not an empty string, so IsMensajeNull then returns
            ' True.
            Me(Me.tablePlantillaTAC.MensajeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComStockNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.ComStockColumn)
        End Function

        Public Sub SetComStockNull()
            Me(Me.tablePlantillaTAC.ComStockColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRegularizacionesNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.RegularizacionesColumn)
        End Function

        Public Sub SetRegularizacionesNull()
            Me(Me.tablePlantillaTAC.RegularizacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTraspasosNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.TraspasosColumn)
        End Function

        Public Sub SetTraspasosNull()
            Me(Me.tablePlantillaTAC.TraspasosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPedidosCompraNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.PedidosCompraColumn)
        End Function

        Public Sub SetPedidosCompraNull()
            Me(Me.tablePlantillaTAC.PedidosCompraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFacturasCompraNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.FacturasCompraColumn)
        End Function

        Public Sub SetFacturasCompraNull()
            Me(Me.tablePlantillaTAC.FacturasCompraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFabricacionNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.FabricacionColumn)
        End Function

        Public Sub SetFabricacionNull()
            Me(Me.tablePlantillaTAC.FabricacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAcumularNoEnviadosNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaTAC.AcumularNoEnviadosColumn)
        End Function

        ''' <summary>
        ''' This is the last null pair. It follows the same pattern as the pairs above it.
        ''' </summary>
        Public Sub SetAcumularNoEnviadosNull()
            Me(Me.tablePlantillaTAC.AcumularNoEnviadosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' The event arguments carry the typed row and the DataRowAction taken from the base event. The
    ''' four On* overrides create a new instance each time they raise an event.
    ''' </summary>
    Public Class PlantillaTACRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PlantillaTACRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row and action are stored as given, and the read-only properties below hand them
        ''' back unchanged.
        ''' </summary>
        Public Sub New(ByVal row As PlantillaTACRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PlantillaTACRow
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
