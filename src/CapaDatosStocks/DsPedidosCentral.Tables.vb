Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPedidosCentral that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPedidosCentral
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed header table. InitClass creates it and InitVars rebinds it by name. It is the parent
    ''' side of the relation declared below, so it must exist before that relation is built.
    ''' </summary>
    Private tablePedidosCentral_Cabecera As PedidosCentral_CabeceraDataTable

    ''' <summary>
    ''' Links a header to its lines through the pair (Terminal, Cod_Pedido). InitClass builds it
    ''' with createConstraints False, so it only lets code navigate between parent and child rows. A
    ''' line whose pair matches no header is still accepted. For example, a header with Terminal 3
    ''' and Cod_Pedido 10 has as children only the lines with Terminal 3 and Cod_Pedido 10.
    ''' </summary>
    Private relationFK_PedidosCentral_Lineas_PedidosCentral_Cabecera As Global.System.Data.DataRelation
    ''' <summary>
    ''' Typed lines table, the child side of the relation. It is kept in step with the header field
    ''' by the same InitClass and InitVars calls.
    ''' </summary>
    Private tablePedidosCentral_Lineas As PedidosCentral_LineasDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass, so the tables, columns and relation are all added
    ''' as one initialization batch. The DataSet is only finished once EndInit returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from property browsers. The designer serializes the table's contents rather than
    ''' replacing the reference. The getter returns whatever InitClass or the last InitVars stored,
    ''' which is Nothing if a rebind found no table of that name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidosCentral_Cabecera() As PedidosCentral_CabeceraDataTable
        Get
            Return Me.tablePedidosCentral_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as the header property. Callers get the cached typed table, so it reflects the
    ''' most recent InitVars after a Clone.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PedidosCentral_Lineas() As PedidosCentral_LineasDataTable
        Get
            Return Me.tablePedidosCentral_Lineas
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure into a new DsPedidosCentral. InitVars then points the
    ''' clone's private fields at the clone's own tables and relation, looked up by name. Without
    ''' it, the clone would keep whatever references its construction left, not the tables it
    ''' actually holds. SchemaSerializationMode is copied by hand so the clone writes its schema the
    ''' same way as the original.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPedidosCentral = CType(MyBase.Clone,DsPedidosCentral)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shortcut that always rebinds the column fields of both tables as well as the table and
    ''' relation fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Everything is resolved by name from the base collections, so these names must match the ones
    ''' InitClass uses. When initTable is False, only the table and relation references are
    ''' refreshed and the tables' column fields are left as they are. If a table of that name is
    ''' present but is not the typed class, CType throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePedidosCentral_Cabecera = CType(MyBase.Tables("PedidosCentral_Cabecera"),PedidosCentral_CabeceraDataTable)
        If (initTable = true) Then
            ' A missing table leaves the field Nothing. This check then skips the column rebind
            ' instead of failing on a null reference.
            If (Not (Me.tablePedidosCentral_Cabecera) Is Nothing) Then
                Me.tablePedidosCentral_Cabecera.InitVars
            End If
        End If
        Me.tablePedidosCentral_Lineas = CType(MyBase.Tables("PedidosCentral_Lineas"),PedidosCentral_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePedidosCentral_Lineas) Is Nothing) Then
                Me.tablePedidosCentral_Lineas.InitVars
            End If
        End If
        ' The relation is looked up last and independently of initTable, because it depends only
        ' on the Relations collection and not on column fields.
        Me.relationFK_PedidosCentral_Lineas_PedidosCentral_Cabecera = Me.Relations("FK_PedidosCentral_Lineas_PedidosCentral_Cabecera")
    End Sub

    ''' <summary>
    ''' Called only from the constructor. It sets the DataSet identity and turns on constraint
    ''' enforcement. IncludeSchema makes serialized copies carry the full schema. The two tables are
    ''' then created and added before the relation, because the relation takes column objects from
    ''' both tables.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsPedidosCentral"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPedidosCentral.xsd"
        ' Enforcement covers constraints held by the tables. The relation below contributes none,
        ' because it is created with createConstraints False.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePedidosCentral_Cabecera = New PedidosCentral_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePedidosCentral_Cabecera)
        Me.tablePedidosCentral_Lineas = New PedidosCentral_LineasDataTable()
        MyBase.Tables.Add(Me.tablePedidosCentral_Lineas)
        ' Parent columns come first, then child columns. Both arrays list Terminal and then
        ' Cod_Pedido, and each pair is Decimal in both tables, so types match by position.
        ' Changing the type or order of either key column in one table only would make this
        ' constructor throw.
        Me.relationFK_PedidosCentral_Lineas_PedidosCentral_Cabecera = New Global.System.Data.DataRelation("FK_PedidosCentral_Lineas_PedidosCentral_Cabecera", New Global.System.Data.DataColumn() {Me.tablePedidosCentral_Cabecera.TerminalColumn, Me.tablePedidosCentral_Cabecera.Cod_PedidoColumn}, New Global.System.Data.DataColumn() {Me.tablePedidosCentral_Lineas.TerminalColumn, Me.tablePedidosCentral_Lineas.Cod_PedidoColumn}, false)
        Me.Relations.Add(Me.relationFK_PedidosCentral_Lineas_PedidosCentral_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler signature for the four typed row events of the header table. It receives the sender
    ''' and a typed event argument instead of DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub PedidosCentral_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidosCentral_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the four typed row events of the lines table, mirroring the header
    ''' delegate.
    ''' </summary>
    Public Delegate Sub PedidosCentral_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidosCentral_LineasRowChangeEvent)

    Partial Public Class PedidosCentral_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosCentral_CabeceraRow)
        ''' <summary>
        ''' Column fields, one per column. InitClass fills them when it creates the columns and
        ''' InitVars refills them after a clone. Every typed property on the row class reads its
        ''' value through one of these fields.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnCod_Pedido As Global.System.Data.DataColumn
        Private columnFecha_Pedido As Global.System.Data.DataColumn
        Private columnFecha_Entrega As Global.System.Data.DataColumn
        Private columnObservaciones As Global.System.Data.DataColumn
        Private columnEnviado As Global.System.Data.DataColumn
        Private columnFecha_Envio As Global.System.Data.DataColumn
        Private columnTrasp_AlbaC As Global.System.Data.DataColumn
        Private columnEnvio_Propio As Global.System.Data.DataColumn
        Private columnTrasp_Traspasos As Global.System.Data.DataColumn
        Private columnTrasp_AlbaVenta As Global.System.Data.DataColumn
        Private columnTrasp_Fabricacion As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before InitClass so the columns are added to a table that already
        ''' carries its final name. BeginInit and EndInit group the column additions.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidosCentral_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from another table: name, prefix, minimum capacity, and
        ''' case sensitivity, locale and namespace when they differ from the source's DataSet. No
        ''' columns or rows are copied. The source table must belong to a DataSet, because
        ''' table.DataSet is read without a null check. Locales are compared through their ToString
        ''' names.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copying only differing values lets a table that inherited the DataSet setting keep
            ' inheriting it, rather than pinning an explicit value.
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
        ''' Column accessors return the cached DataColumn objects. Code such as the relation in the
        ''' enclosing DataSet and the row properties uses them instead of looking columns up by
        ''' string.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Cod_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Pedido
            End Get
        End Property

        Public ReadOnly Property Fecha_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Pedido
            End Get
        End Property

        Public ReadOnly Property Fecha_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Entrega
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        Public ReadOnly Property EnviadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviado
            End Get
        End Property

        Public ReadOnly Property Fecha_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Envio
            End Get
        End Property

        Public ReadOnly Property Trasp_AlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasp_AlbaC
            End Get
        End Property

        Public ReadOnly Property Envio_PropioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvio_Propio
            End Get
        End Property

        Public ReadOnly Property Trasp_TraspasosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasp_Traspasos
            End Get
        End Property

        Public ReadOnly Property Trasp_AlbaVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasp_AlbaVenta
            End Get
        End Property

        Public ReadOnly Property Trasp_FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasp_Fabricacion
            End Get
        End Property

        ''' <summary>
        ''' Hidden from browsers. It equals Rows.Count, which includes rows marked Deleted that have
        ''' not yet been accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the untyped row at the given position. The cast holds because NewRowFromBuilder
        ''' only produces typed rows. An index outside 0 to Count-1 throws from the Rows indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosCentral_CabeceraRow
            Get
                Return CType(Me.Rows(index),PedidosCentral_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the On... overrides below, each after the base
        ''' handler has run. Subscribers therefore see untyped handlers finish first.
        ''' </summary>
        Public Event PedidosCentral_CabeceraRowChanging As PedidosCentral_CabeceraRowChangeEventHandler

        Public Event PedidosCentral_CabeceraRowChanged As PedidosCentral_CabeceraRowChangeEventHandler

        Public Event PedidosCentral_CabeceraRowDeleting As PedidosCentral_CabeceraRowChangeEventHandler

        Public Event PedidosCentral_CabeceraRowDeleted As PedidosCentral_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built with NewPedidosCentral_CabeceraRow. Rows.Add throws if the row already
        ''' belongs to a table. Adding raises RowChanging and RowChanged with action Add, and so the
        ''' typed events.
        ''' </summary>
        Public Overloads Sub AddPedidosCentral_CabeceraRow(ByVal row As PedidosCentral_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from the twelve values and adds it in one step. Every argument except
        ''' Observaciones is a value type, so this overload cannot leave those columns null. To
        ''' store a null, build the row with NewPedidosCentral_CabeceraRow and call the matching
        ''' Set...Null method before adding it.
        ''' </summary>
        Public Overloads Function AddPedidosCentral_CabeceraRow( _
                    ByVal Terminal As Decimal,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Fecha_Pedido As Date,  _
                    ByVal Fecha_Entrega As Date,  _
                    ByVal Observaciones As String,  _
                    ByVal Enviado As Boolean,  _
                    ByVal Fecha_Envio As Date,  _
                    ByVal Trasp_AlbaC As Boolean,  _
                    ByVal Envio_Propio As Boolean,  _
                    ByVal Trasp_Traspasos As Boolean,  _
                    ByVal Trasp_AlbaVenta As Boolean,  _
                    ByVal Trasp_Fabricacion As Boolean) As PedidosCentral_CabeceraRow
            Dim rowPedidosCentral_CabeceraRow As PedidosCentral_CabeceraRow = CType(Me.NewRow,PedidosCentral_CabeceraRow)
            ' ItemArray assigns by position, so this order must stay the same as the order of
            ' Columns.Add in InitClass. Terminal goes to ordinal 0 and Trasp_Fabricacion to
            ' ordinal 11. The six Boolean flags are adjacent or near each other, so a swap between
            ' them would go undetected.
            Dim columnValuesArray() As Object = New Object() {Terminal, Cod_Pedido, Fecha_Pedido, Fecha_Entrega, Observaciones, Enviado, Fecha_Envio, Trasp_AlbaC, Envio_Propio, Trasp_Traspasos, Trasp_AlbaVenta, Trasp_Fabricacion}
            rowPedidosCentral_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPedidosCentral_CabeceraRow)
            Return rowPedidosCentral_CabeceraRow
        End Function

        ''' <summary>
        ''' The base Clone copies columns and settings into a new instance from CreateInstance.
        ''' InitVars then rebinds the column fields by name to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidosCentral_CabeceraDataTable = CType(MyBase.Clone,PedidosCentral_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create copies of the typed class instead of a plain DataTable. The
        ''' casts in Clone depend on this.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidosCentral_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Each lookup uses the exact name given in InitClass. A name that is missing in the table
        ''' leaves that field Nothing, and the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCod_Pedido = MyBase.Columns("Cod_Pedido")
            Me.columnFecha_Pedido = MyBase.Columns("Fecha_Pedido")
            Me.columnFecha_Entrega = MyBase.Columns("Fecha_Entrega")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnEnviado = MyBase.Columns("Enviado")
            Me.columnFecha_Envio = MyBase.Columns("Fecha_Envio")
            Me.columnTrasp_AlbaC = MyBase.Columns("Trasp_AlbaC")
            Me.columnEnvio_Propio = MyBase.Columns("Envio_Propio")
            Me.columnTrasp_Traspasos = MyBase.Columns("Trasp_Traspasos")
            Me.columnTrasp_AlbaVenta = MyBase.Columns("Trasp_AlbaVenta")
            Me.columnTrasp_Fabricacion = MyBase.Columns("Trasp_Fabricacion")
        End Sub

        ''' <summary>
        ''' Adds twelve columns, and the order here fixes their ordinals. No column sets
        ''' AllowDBNull, a key or a default, so every column accepts DBNull and nothing stops
        ''' duplicate (Terminal, Cod_Pedido) pairs. MappingType.Element writes each value as an XML
        ''' element, and the Nothing argument means no expression.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCod_Pedido = New Global.System.Data.DataColumn("Cod_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido)
            Me.columnFecha_Pedido = New Global.System.Data.DataColumn("Fecha_Pedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pedido)
            Me.columnFecha_Entrega = New Global.System.Data.DataColumn("Fecha_Entrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Entrega)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnEnviado = New Global.System.Data.DataColumn("Enviado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado)
            Me.columnFecha_Envio = New Global.System.Data.DataColumn("Fecha_Envio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Envio)
            Me.columnTrasp_AlbaC = New Global.System.Data.DataColumn("Trasp_AlbaC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_AlbaC)
            Me.columnEnvio_Propio = New Global.System.Data.DataColumn("Envio_Propio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvio_Propio)
            Me.columnTrasp_Traspasos = New Global.System.Data.DataColumn("Trasp_Traspasos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Traspasos)
            Me.columnTrasp_AlbaVenta = New Global.System.Data.DataColumn("Trasp_AlbaVenta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_AlbaVenta)
            Me.columnTrasp_Fabricacion = New Global.System.Data.DataColumn("Trasp_Fabricacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Fabricacion)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with the table's schema. It is not part of Rows until
        ''' passed to AddPedidosCentral_CabeceraRow or Rows.Add.
        ''' </summary>
        Public Function NewPedidosCentral_CabeceraRow() As PedidosCentral_CabeceraRow
            Return CType(Me.NewRow,PedidosCentral_CabeceraRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow and during loading, so every row this table holds is a
        ''' PedidosCentral_CabeceraRow. Every cast to that type in this class relies on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidosCentral_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table produces, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidosCentral_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base is called first so untyped RowChanged handlers run before the typed event. Then
        ''' the typed event is raised with the same row and action. Example:
        ''' AddPedidosCentral_CabeceraRow ends here with action Add.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidosCentral_CabeceraRowChanged(Me, New PedidosCentral_CabeceraRowChangeEvent(CType(e.Row,PedidosCentral_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is committed. A handler that throws here aborts the pending
        ''' change, and the typed event follows the base notification.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidosCentral_CabeceraRowChanging(Me, New PedidosCentral_CabeceraRowChangeEvent(CType(e.Row,PedidosCentral_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is marked Deleted. Reading typed properties of that row at this point
        ''' throws, because deleted rows have no current version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidosCentral_CabeceraRowDeleted(Me, New PedidosCentral_CabeceraRowChangeEvent(CType(e.Row,PedidosCentral_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete happens. The row's values can still be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidosCentral_CabeceraRowDeleting(Me, New PedidosCentral_CabeceraRowChangeEvent(CType(e.Row,PedidosCentral_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table immediately instead of marking it Deleted. No
        ''' pending deletion is left for an adapter to send. Use the row's Delete method when the
        ''' removal must be saved.
        ''' </summary>
        Public Sub RemovePedidosCentral_CabeceraRow(ByVal row As PedidosCentral_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidosCentral_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner table, cached once in the constructor. Every property uses it to reach the
        ''' column objects.
        ''' </summary>
        Private tablePedidosCentral_Cabecera As PedidosCentral_CabeceraDataTable

        ''' <summary>
        ''' The builder binds the row to its table before the cast. This is why Me.Table is already
        ''' the typed table here and the cast cannot fail for rows made by NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidosCentral_Cabecera = CType(Me.Table,PedidosCentral_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull value makes the VB conversion throw InvalidCastException. This getter
        ''' rethrows it as StrongTypingException with the column and table named. Callers should
        ''' test IsTerminalNull before reading. The setter stores the value and raises the table's
        ''' change events.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second half of the key shared with the lines table. Changing it on a header that has
        ''' child lines breaks navigation to those lines, because the relation does not cascade the
        ''' change.
        ''' </summary>
        Public Property Cod_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Cod_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Pedido' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Cod_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same null rule as the other getters. A DBNull date throws StrongTypingException and does
        ''' not come back as a default date.
        ''' </summary>
        Public Property Fecha_Pedido() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Fecha_PedidoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Pedido' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Fecha_PedidoColumn) = value
            End Set
        End Property

        Public Property Fecha_Entrega() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Fecha_EntregaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Entrega' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Fecha_EntregaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Even though String is a reference type, a DBNull value here throws StrongTypingException
        ''' instead of returning Nothing. Test IsObservacionesNull first.
        ''' </summary>
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.ObservacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull flag throws instead of reading as False. Code that treats a missing value as
        ''' False must test IsEnviadoNull first.
        ''' </summary>
        Public Property Enviado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.EnviadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviado' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.EnviadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of Enviado: nothing here keeps Fecha_Envio set or cleared in step with that
        ''' flag.
        ''' </summary>
        Public Property Fecha_Envio() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Fecha_EnvioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Envio' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Fecha_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other Boolean columns, this is stored as given, with no dependency on the other
        ''' flags enforced here.
        ''' </summary>
        Public Property Trasp_AlbaC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Trasp_AlbaCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_AlbaC' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Trasp_AlbaCColumn) = value
            End Set
        End Property

        Public Property Envio_Propio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Envio_PropioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Envio_Propio' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Envio_PropioColumn) = value
            End Set
        End Property

        Public Property Trasp_Traspasos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Trasp_TraspasosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Traspasos' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Trasp_TraspasosColumn) = value
            End Set
        End Property

        Public Property Trasp_AlbaVenta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Trasp_AlbaVentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_AlbaVenta' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Trasp_AlbaVentaColumn) = value
            End Set
        End Property

        Public Property Trasp_Fabricacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Cabecera.Trasp_FabricacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Fabricacion' in table 'PedidosCentral_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Cabecera.Trasp_FabricacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Is...Null and Set...Null pairs below are the only typed way to test for or store
        ''' DBNull. The typed getters throw on it, and the setters take only non-null values.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.TerminalColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull through the indexer, so it raises the same change events as a normal
        ''' assignment and marks the row as modified.
        ''' </summary>
        Public Sub SetTerminalNull()
            Me(Me.tablePedidosCentral_Cabecera.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before reading Cod_Pedido. A header with either key part null has no child
        ''' lines through the relation.
        ''' </summary>
        Public Function IsCod_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Cod_PedidoColumn)
        End Function

        Public Sub SetCod_PedidoNull()
            Me(Me.tablePedidosCentral_Cabecera.Cod_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Fecha_PedidoColumn)
        End Function

        Public Sub SetFecha_PedidoNull()
            Me(Me.tablePedidosCentral_Cabecera.Fecha_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_EntregaNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Fecha_EntregaColumn)
        End Function

        Public Sub SetFecha_EntregaNull()
            Me(Me.tablePedidosCentral_Cabecera.Fecha_EntregaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.ObservacionesColumn)
        End Function

        Public Sub SetObservacionesNull()
            Me(Me.tablePedidosCentral_Cabecera.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEnviadoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.EnviadoColumn)
        End Function

        Public Sub SetEnviadoNull()
            Me(Me.tablePedidosCentral_Cabecera.EnviadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_EnvioNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Fecha_EnvioColumn)
        End Function

        Public Sub SetFecha_EnvioNull()
            Me(Me.tablePedidosCentral_Cabecera.Fecha_EnvioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_AlbaCNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Trasp_AlbaCColumn)
        End Function

        Public Sub SetTrasp_AlbaCNull()
            Me(Me.tablePedidosCentral_Cabecera.Trasp_AlbaCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEnvio_PropioNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Envio_PropioColumn)
        End Function

        Public Sub SetEnvio_PropioNull()
            Me(Me.tablePedidosCentral_Cabecera.Envio_PropioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_TraspasosNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Trasp_TraspasosColumn)
        End Function

        Public Sub SetTrasp_TraspasosNull()
            Me(Me.tablePedidosCentral_Cabecera.Trasp_TraspasosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_AlbaVentaNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Trasp_AlbaVentaColumn)
        End Function

        Public Sub SetTrasp_AlbaVentaNull()
            Me(Me.tablePedidosCentral_Cabecera.Trasp_AlbaVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_FabricacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Cabecera.Trasp_FabricacionColumn)
        End Function

        Public Sub SetTrasp_FabricacionNull()
            Me(Me.tablePedidosCentral_Cabecera.Trasp_FabricacionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Immutable argument for the typed header events. The constructor captures the row and action,
    ''' and the two properties only read them back.
    ''' </summary>
    Public Class PedidosCentral_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidosCentral_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Called from the On... overrides with the typed row cast from the untyped arguments and
        ''' the base action unchanged.
        ''' </summary>
        Public Sub New(ByVal row As PedidosCentral_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidosCentral_CabeceraRow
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

    Partial Public Class PedidosCentral_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosCentral_LineasRow)
        ''' <summary>
        ''' Column fields filled by InitClass and refilled by InitVars. TerminalColumn and
        ''' Cod_PedidoColumn are also read by the DataSet's InitClass to build the relation.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnCod_Pedido As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnCoeficiente As Global.System.Data.DataColumn
        Private columnIndice_Coeficiente As Global.System.Data.DataColumn
        Private columnUds_Pedidas As Global.System.Data.DataColumn
        Private columnUds_Enviadas As Global.System.Data.DataColumn
        Private columnComentario_1 As Global.System.Data.DataColumn
        Private columnComentario_2 As Global.System.Data.DataColumn
        Private columnComentario_3 As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name is set before InitClass so the added columns land in a table with its final
        ''' name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidosCentral_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, including CaseSensitive, Locale and Namespace when
        ''' they differ from the source DataSet's. No columns are copied, and the source table must
        ''' have a DataSet.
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
        ''' Accessors for the cached columns. The relation and the row properties depend on them
        ''' instead of on name lookups.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Cod_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Pedido
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeficiente
            End Get
        End Property

        Public ReadOnly Property Indice_CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice_Coeficiente
            End Get
        End Property

        Public ReadOnly Property Uds_PedidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Pedidas
            End Get
        End Property

        Public ReadOnly Property Uds_EnviadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Enviadas
            End Get
        End Property

        Public ReadOnly Property Comentario_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_1
            End Get
        End Property

        Public ReadOnly Property Comentario_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_2
            End Get
        End Property

        Public ReadOnly Property Comentario_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_3
            End Get
        End Property

        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, including rows marked Deleted that are not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access. The cast relies on NewRowFromBuilder, and an out-of-range index
        ''' throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosCentral_LineasRow
            Get
                Return CType(Me.Rows(index),PedidosCentral_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from the On... overrides after the base handlers, carrying the typed row and the
        ''' original action.
        ''' </summary>
        Public Event PedidosCentral_LineasRowChanging As PedidosCentral_LineasRowChangeEventHandler

        Public Event PedidosCentral_LineasRowChanged As PedidosCentral_LineasRowChangeEventHandler

        Public Event PedidosCentral_LineasRowDeleting As PedidosCentral_LineasRowChangeEventHandler

        Public Event PedidosCentral_LineasRowDeleted As PedidosCentral_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a detached row from NewPedidosCentral_LineasRow. It fires the typed Changing and
        ''' Changed events with action Add.
        ''' </summary>
        Public Overloads Sub AddPedidosCentral_LineasRow(ByVal row As PedidosCentral_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a line from thirteen values. Only the four String arguments can be
        ''' Nothing. Use the row's Set...Null methods to store DBNull in the other columns.
        ''' </summary>
        Public Overloads Function AddPedidosCentral_LineasRow( _
                    ByVal Terminal As Decimal,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Uds_Pedidas As Decimal,  _
                    ByVal Uds_Enviadas As Decimal,  _
                    ByVal Comentario_1 As String,  _
                    ByVal Comentario_2 As String,  _
                    ByVal Comentario_3 As String,  _
                    ByVal Articulo_TyC As Boolean) As PedidosCentral_LineasRow
            Dim rowPedidosCentral_LineasRow As PedidosCentral_LineasRow = CType(Me.NewRow,PedidosCentral_LineasRow)
            ' Positional ItemArray order must match InitClass, with Terminal at ordinal 0 and
            ' Articulo_TyC at ordinal 12. Uds_Pedidas (7) and Uds_Enviadas (8) are adjacent
            ' Decimals. Swapping them here would store 5 ordered and 0 sent as 0 ordered and 5
            ' sent with no error.
            Dim columnValuesArray() As Object = New Object() {Terminal, Cod_Pedido, Linea, Cod_Articulo, Descripcion, Coeficiente, Indice_Coeficiente, Uds_Pedidas, Uds_Enviadas, Comentario_1, Comentario_2, Comentario_3, Articulo_TyC}
            rowPedidosCentral_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPedidosCentral_LineasRow)
            Return rowPedidosCentral_LineasRow
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance. InitVars rebinds the thirteen
        ''' column fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidosCentral_LineasDataTable = CType(MyBase.Clone,PedidosCentral_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base copies produce the typed lines table, so the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidosCentral_LineasDataTable()
        End Function

        ''' <summary>
        ''' Names here must match InitClass exactly. A missing column leaves its field Nothing and
        ''' the matching row property fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCod_Pedido = MyBase.Columns("Cod_Pedido")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCoeficiente = MyBase.Columns("Coeficiente")
            Me.columnIndice_Coeficiente = MyBase.Columns("Indice_Coeficiente")
            Me.columnUds_Pedidas = MyBase.Columns("Uds_Pedidas")
            Me.columnUds_Enviadas = MyBase.Columns("Uds_Enviadas")
            Me.columnComentario_1 = MyBase.Columns("Comentario_1")
            Me.columnComentario_2 = MyBase.Columns("Comentario_2")
            Me.columnComentario_3 = MyBase.Columns("Comentario_3")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
        End Sub

        ''' <summary>
        ''' Fixes thirteen column ordinals in the order added. No column disallows DBNull, and no
        ''' key is defined, so duplicate (Terminal, Cod_Pedido, Linea) combinations are accepted.
        ''' Terminal and Cod_Pedido must stay Decimal to match the header columns in the relation.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCod_Pedido = New Global.System.Data.DataColumn("Cod_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCoeficiente = New Global.System.Data.DataColumn("Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeficiente)
            Me.columnIndice_Coeficiente = New Global.System.Data.DataColumn("Indice_Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice_Coeficiente)
            Me.columnUds_Pedidas = New Global.System.Data.DataColumn("Uds_Pedidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Pedidas)
            Me.columnUds_Enviadas = New Global.System.Data.DataColumn("Uds_Enviadas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Enviadas)
            Me.columnComentario_1 = New Global.System.Data.DataColumn("Comentario_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_1)
            Me.columnComentario_2 = New Global.System.Data.DataColumn("Comentario_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_2)
            Me.columnComentario_3 = New Global.System.Data.DataColumn("Comentario_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_3)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
        End Sub

        ''' <summary>
        ''' Returns a detached typed line that is only stored once added to the table.
        ''' </summary>
        Public Function NewPedidosCentral_LineasRow() As PedidosCentral_LineasRow
            Return CType(Me.NewRow,PedidosCentral_LineasRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a PedidosCentral_LineasRow. The casts in Item and in the
        ''' event overrides rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidosCentral_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Declares the row type produced, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidosCentral_LineasRow)
        End Function

        ''' <summary>
        ''' Base notification first, then the typed Changed event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidosCentral_LineasRowChanged(Me, New PedidosCentral_LineasRowChangeEvent(CType(e.Row,PedidosCentral_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed Changing event, raised after the base notification and before the change is
        ''' committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidosCentral_LineasRowChanging(Me, New PedidosCentral_LineasRowChangeEvent(CType(e.Row,PedidosCentral_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once the line is marked Deleted. Its current values can no longer be read through
        ''' the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidosCentral_LineasRowDeleted(Me, New PedidosCentral_LineasRowChangeEvent(CType(e.Row,PedidosCentral_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the line is deleted, while its values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidosCentral_LineasRowDeleting(Me, New PedidosCentral_LineasRowChangeEvent(CType(e.Row,PedidosCentral_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the line outright instead of marking it Deleted, so no deletion remains for an
        ''' adapter update.
        ''' </summary>
        Public Sub RemovePedidosCentral_LineasRow(ByVal row As PedidosCentral_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidosCentral_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner table cached at construction. It is used by every property to find its
        ''' column.
        ''' </summary>
        Private tablePedidosCentral_Lineas As PedidosCentral_LineasDataTable

        ''' <summary>
        ''' The builder attaches the row to its table first, so the cast to the typed table holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidosCentral_Lineas = CType(Me.Table,PedidosCentral_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Reads throw StrongTypingException when the value is DBNull. Together with Cod_Pedido,
        ''' this value selects the parent header through the relation.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Changing this to a value with no matching header is accepted, because the relation has
        ''' no constraint. The line then simply has no parent.
        ''' </summary>
        Public Property Cod_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Cod_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Pedido' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Cod_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing makes this unique within a (Terminal, Cod_Pedido) pair. Duplicate line numbers
        ''' are stored as given.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as entered. Nothing here ties it to Indice_Coeficiente or to the unit counts.
        ''' </summary>
        Public Property Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeficiente' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.CoeficienteColumn) = value
            End Set
        End Property

        Public Property Indice_Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Indice_CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice_Coeficiente' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Indice_CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ordered and sent quantities are independent Decimals. Nothing here keeps Uds_Enviadas at
        ''' or below Uds_Pedidas.
        ''' </summary>
        Public Property Uds_Pedidas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Uds_PedidasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Pedidas' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Uds_PedidasColumn) = value
            End Set
        End Property

        Public Property Uds_Enviadas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Uds_EnviadasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Enviadas' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Uds_EnviadasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull comment throws StrongTypingException instead of returning Nothing. The same
        ''' holds for Comentario_2 and Comentario_3.
        ''' </summary>
        Public Property Comentario_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Comentario_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_1' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Comentario_1Column) = value
            End Set
        End Property

        Public Property Comentario_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Comentario_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_2' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Comentario_2Column) = value
            End Set
        End Property

        Public Property Comentario_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Comentario_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_3' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Comentario_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull flag throws instead of reading as False. Test IsArticulo_TyCNull first.
        ''' </summary>
        Public Property Articulo_TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidosCentral_Lineas.Articulo_TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_TyC' in table 'PedidosCentral_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidosCentral_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' These pairs are the only typed way to test for or store DBNull in a line, because the
        ''' getters throw on it.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.TerminalColumn)
        End Function

        ''' <summary>
        ''' Setting either key part to DBNull detaches the line from its header for navigation. No
        ''' error is raised, because the relation has no constraint.
        ''' </summary>
        Public Sub SetTerminalNull()
            Me(Me.tablePedidosCentral_Lineas.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Cod_PedidoColumn)
        End Function

        Public Sub SetCod_PedidoNull()
            Me(Me.tablePedidosCentral_Lineas.Cod_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePedidosCentral_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tablePedidosCentral_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePedidosCentral_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.CoeficienteColumn)
        End Function

        Public Sub SetCoeficienteNull()
            Me(Me.tablePedidosCentral_Lineas.CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndice_CoeficienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Indice_CoeficienteColumn)
        End Function

        Public Sub SetIndice_CoeficienteNull()
            Me(Me.tablePedidosCentral_Lineas.Indice_CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_PedidasNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Uds_PedidasColumn)
        End Function

        Public Sub SetUds_PedidasNull()
            Me(Me.tablePedidosCentral_Lineas.Uds_PedidasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_EnviadasNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Uds_EnviadasColumn)
        End Function

        Public Sub SetUds_EnviadasNull()
            Me(Me.tablePedidosCentral_Lineas.Uds_EnviadasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_1Null() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Comentario_1Column)
        End Function

        Public Sub SetComentario_1Null()
            Me(Me.tablePedidosCentral_Lineas.Comentario_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_2Null() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Comentario_2Column)
        End Function

        Public Sub SetComentario_2Null()
            Me(Me.tablePedidosCentral_Lineas.Comentario_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_3Null() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Comentario_3Column)
        End Function

        Public Sub SetComentario_3Null()
            Me(Me.tablePedidosCentral_Lineas.Comentario_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_TyCNull() As Boolean
            Return Me.IsNull(Me.tablePedidosCentral_Lineas.Articulo_TyCColumn)
        End Function

        Public Sub SetArticulo_TyCNull()
            Me(Me.tablePedidosCentral_Lineas.Articulo_TyCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Immutable argument for the typed line events. It holds the typed row and the DataRowAction
    ''' passed on from the base event.
    ''' </summary>
    Public Class PedidosCentral_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidosCentral_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Filled by the On... overrides of the lines table with the cast row and the unchanged
        ''' action.
        ''' </summary>
        Public Sub New(ByVal row As PedidosCentral_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidosCentral_LineasRow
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
