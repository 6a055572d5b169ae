Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPedidos that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPedidos
    Inherits Global.System.Data.DataSet


    ''' <summary>
    ''' Handler signature for row notifications about Pedidos_CabeceraRow. The sender is the table
    ''' that raised the notification. The argument e carries the row, already typed, plus the
    ''' DataRowAction that caused it, so a handler can read Cod_Pedido or the IVA slots directly
    ''' instead of casting a plain DataRow.
    ''' </summary>
    Public Delegate Sub Pedidos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Pedidos_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Same shape for PedidoCompraImpresionAuxRow. PedidoCompraImpresionAuxDataTable raises its
    ''' Changing, Changed, Deleting and Deleted notifications with this signature from its OnRow
    ''' overrides, each time after the base DataTable handlers have run.
    ''' </summary>
    Public Delegate Sub PedidoCompraImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidoCompraImpresionAuxRowChangeEvent)

    ''' <summary>
    ''' Handler signature used by the four public events of Pedidos_Sublineas_TyCDataTable. Every
    ''' raise builds a fresh Pedidos_Sublineas_TyCRowChangeEvent, so a handler may keep the argument
    ''' without it being overwritten by a later change.
    ''' </summary>
    Public Delegate Sub Pedidos_Sublineas_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As Pedidos_Sublineas_TyCRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the four events of TYCPedidoLinImpresionAuxDataTable. e.Row is a
    ''' TYCPedidoLinImpresionAuxRow, and e.Action tells whether the row was added, changed, deleted
    ''' or committed.
    ''' </summary>
    Public Delegate Sub TYCPedidoLinImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As TYCPedidoLinImpresionAuxRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the Pedidos_LineasDataTable events. With a typed line row in hand, a
    ''' handler can compare Uds_Servidas with Uds without conversions. It still has to check
    ''' IsUds_ServidasNull first, because reading a DBNull cell throws.
    ''' </summary>
    Public Delegate Sub Pedidos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Pedidos_LineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the events of PedidoCompraAlternativosImpresionDataTable. The sender
    ''' argument is that table, passed as Me from each of its OnRow overrides.
    ''' </summary>
    Public Delegate Sub PedidoCompraAlternativosImpresionRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidoCompraAlternativosImpresionRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the events of PedidosCSublineasTyCImpresionAuxDataTable, with the
    ''' table as sender and the typed row plus action in e.
    ''' </summary>
    Public Delegate Sub PedidosCSublineasTyCImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As PedidosCSublineasTyCImpresionAuxRowChangeEvent)

    Partial Public Class Pedidos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Pedidos_CabeceraRow)

        ''' <summary>
        ''' Each ...Column property returns a DataColumn cached in a field rather than looking it up
        ''' by name, so row accessors index cells by object instead of by string. The field stays
        ''' Nothing until the table has bound its columns, and indexing a row with a Nothing column
        ''' throws ArgumentNullException.
        ''' </summary>
        Public ReadOnly Property Serie_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Pedido
            End Get
        End Property

        ''' <summary>
        ''' Cod_Pedido is handled as Decimal by the row property and by the Add overload. Code that
        ''' looks a header up by code should therefore pass Decimal values; with Option Strict Off,
        ''' an Integer argument is widened implicitly.
        ''' </summary>
        Public ReadOnly Property Cod_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Pedido
            End Get
        End Property

        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Pedido and Fecha_Entrega are separate Date columns. Nothing in these members
        ''' checks their relative order, so a delivery date earlier than the order date is stored
        ''' exactly as given.
        ''' </summary>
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

        Public ReadOnly Property Cod_Pedido_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Pedido_Proveedor
            End Get
        End Property

        Public ReadOnly Property ServidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServido
            End Get
        End Property

        Public ReadOnly Property Plazo_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlazo_Entrega
            End Get
        End Property

        Public ReadOnly Property Lugar_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_Entrega
            End Get
        End Property

        Public ReadOnly Property Solicitado_PorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSolicitado_Por
            End Get
        End Property

        Public ReadOnly Property A_la_atencion_deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_la_atencion_de
            End Get
        End Property

        ''' <summary>
        ''' The header carries five numbered tax slots, each a set of six Decimal columns:
        ''' Cod_IVA_n, Por_IVA_n, Por_RE_n, Total_Base_n, Total_IVA_n and Total_RE_n, for n from 1
        ''' to 5. These members store them as plain values and never derive Total_IVA_1 from
        ''' Total_Base_1 and Por_IVA_1, so code that fills a header must keep each slot consistent
        ''' itself.
        ''' </summary>
        Public ReadOnly Property Cod_IVA_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_IVA_1
            End Get
        End Property

        Public ReadOnly Property Por_IVA_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_IVA_1
            End Get
        End Property

        Public ReadOnly Property Por_RE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_RE_1
            End Get
        End Property

        Public ReadOnly Property Total_Base_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_1
            End Get
        End Property

        Public ReadOnly Property Total_IVA_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_IVA_1
            End Get
        End Property

        Public ReadOnly Property Total_RE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_RE_1
            End Get
        End Property

        Public ReadOnly Property Cod_IVA_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_IVA_2
            End Get
        End Property

        Public ReadOnly Property Por_IVA_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_IVA_2
            End Get
        End Property

        Public ReadOnly Property Por_RE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_RE_2
            End Get
        End Property

        Public ReadOnly Property Total_Base_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_2
            End Get
        End Property

        Public ReadOnly Property Total_IVA_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_IVA_2
            End Get
        End Property

        Public ReadOnly Property Total_RE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_RE_2
            End Get
        End Property

        Public ReadOnly Property Cod_IVA_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_IVA_3
            End Get
        End Property

        Public ReadOnly Property Por_IVA_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_IVA_3
            End Get
        End Property

        Public ReadOnly Property Por_RE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_RE_3
            End Get
        End Property

        Public ReadOnly Property Total_Base_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_3
            End Get
        End Property

        Public ReadOnly Property Total_IVA_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_IVA_3
            End Get
        End Property

        Public ReadOnly Property Total_RE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_RE_3
            End Get
        End Property

        Public ReadOnly Property Cod_IVA_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_IVA_4
            End Get
        End Property

        Public ReadOnly Property Por_IVA_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_IVA_4
            End Get
        End Property

        Public ReadOnly Property Por_RE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_RE_4
            End Get
        End Property

        Public ReadOnly Property Total_Base_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_4
            End Get
        End Property

        Public ReadOnly Property Total_IVA_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_IVA_4
            End Get
        End Property

        Public ReadOnly Property Total_RE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_RE_4
            End Get
        End Property

        Public ReadOnly Property Cod_IVA_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_IVA_5
            End Get
        End Property

        Public ReadOnly Property Por_IVA_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_IVA_5
            End Get
        End Property

        Public ReadOnly Property Por_RE_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_RE_5
            End Get
        End Property

        Public ReadOnly Property Total_Base_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_5
            End Get
        End Property

        Public ReadOnly Property Total_IVA_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_IVA_5
            End Get
        End Property

        Public ReadOnly Property Total_RE_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_RE_5
            End Get
        End Property

        ''' <summary>
        ''' Total_Base, Total_IVA and Total_RE sit beside the five slots as independent columns. No
        ''' member here combines Total_Base_1 through Total_Base_5 into Total_Base, so editing one
        ''' slot leaves the overall figures untouched until the caller rewrites them.
        ''' </summary>
        Public ReadOnly Property Total_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base
            End Get
        End Property

        Public ReadOnly Property Total_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_IVA
            End Get
        End Property

        Public ReadOnly Property Total_REColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_RE
            End Get
        End Property

        ''' <summary>
        ''' Total_Pedido, Total_Servido and Total_Pendiente are only read and written here, never
        ''' recalculated. Changing Total_Servido therefore leaves Total_Pendiente at its previous
        ''' value.
        ''' </summary>
        Public ReadOnly Property Total_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Pedido
            End Get
        End Property

        Public ReadOnly Property Total_ServidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Servido
            End Get
        End Property

        Public ReadOnly Property Total_PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Pendiente
            End Get
        End Property

        ''' <summary>
        ''' Trasp_Comunicaciones is Boolean and Fecha_Trasp_Comunic is a Date. The row exposes them
        ''' as two unrelated properties, so setting the flag does not stamp the date, and clearing
        ''' it does not clear the date.
        ''' </summary>
        Public ReadOnly Property Trasp_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasp_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Fecha_Trasp_ComunicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Trasp_Comunic
            End Get
        End Property

        Public ReadOnly Property Tiene_REColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiene_RE
            End Get
        End Property

        Public ReadOnly Property Pedido_ValidadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedido_Validado
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count, which still includes rows marked Deleted until AcceptChanges
        ''' removes them. Browsable(False) keeps the property out of designer property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional indexer over Rows, valid from 0 to Count - 1; any other index raises
        ''' IndexOutOfRangeException from the row collection. The returned row may be in Deleted
        ''' state, and reading its current values then throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Pedidos_CabeceraRow
            Get
                Return CType(Me.Rows(index),Pedidos_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row the caller created with NewRow and filled in. Rows.Add throws
        ''' ArgumentException when the row already belongs to this or another table, and it raises
        ''' RowChanging and RowChanged with DataRowAction.Add.
        ''' </summary>
        Public Overloads Sub AddPedidos_CabeceraRow(ByVal row As Pedidos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a header row in one call from 51 values. Every parameter is
        ''' a value type or a String, so this path cannot put DBNull into a Decimal, Date or Boolean
        ''' column. A header that needs null cells has to be built through NewRow and the row
        ''' indexer instead.
        ''' </summary>
        Public Overloads Function AddPedidos_CabeceraRow( _
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Fecha_Pedido As Date,  _
                    ByVal Fecha_Entrega As Date,  _
                    ByVal Cod_Pedido_Proveedor As String,  _
                    ByVal Servido As Decimal,  _
                    ByVal Plazo_Entrega As String,  _
                    ByVal Lugar_Entrega As String,  _
                    ByVal Solicitado_Por As String,  _
                    ByVal A_la_atencion_de As String,  _
                    ByVal Cod_IVA_1 As Decimal,  _
                    ByVal Por_IVA_1 As Decimal,  _
                    ByVal Por_RE_1 As Decimal,  _
                    ByVal Total_Base_1 As Decimal,  _
                    ByVal Total_IVA_1 As Decimal,  _
                    ByVal Total_RE_1 As Decimal,  _
                    ByVal Cod_IVA_2 As Decimal,  _
                    ByVal Por_IVA_2 As Decimal,  _
                    ByVal Por_RE_2 As Decimal,  _
                    ByVal Total_Base_2 As Decimal,  _
                    ByVal Total_IVA_2 As Decimal,  _
                    ByVal Total_RE_2 As Decimal,  _
                    ByVal Cod_IVA_3 As Decimal,  _
                    ByVal Por_IVA_3 As Decimal,  _
                    ByVal Por_RE_3 As Decimal,  _
                    ByVal Total_Base_3 As Decimal,  _
                    ByVal Total_IVA_3 As Decimal,  _
                    ByVal Total_RE_3 As Decimal,  _
                    ByVal Cod_IVA_4 As Decimal,  _
                    ByVal Por_IVA_4 As Decimal,  _
                    ByVal Por_RE_4 As Decimal,  _
                    ByVal Total_Base_4 As Decimal,  _
                    ByVal Total_IVA_4 As Decimal,  _
                    ByVal Total_RE_4 As Decimal,  _
                    ByVal Cod_IVA_5 As Decimal,  _
                    ByVal Por_IVA_5 As Decimal,  _
                    ByVal Por_RE_5 As Decimal,  _
                    ByVal Total_Base_5 As Decimal,  _
                    ByVal Total_IVA_5 As Decimal,  _
                    ByVal Total_RE_5 As Decimal,  _
                    ByVal Total_Base As Decimal,  _
                    ByVal Total_IVA As Decimal,  _
                    ByVal Total_RE As Decimal,  _
                    ByVal Total_Pedido As Decimal,  _
                    ByVal Total_Servido As Decimal,  _
                    ByVal Total_Pendiente As Decimal,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunic As Date,  _
                    ByVal Tiene_RE As Boolean,  _
                    ByVal Pedido_Validado As Boolean) As Pedidos_CabeceraRow
            ' NewRow builds a detached row that holds the columns' default values; the cast
            ' expects the table to create its rows as Pedidos_CabeceraRow. Nothing is in Rows yet,
            ' so a failure in the next two steps leaves the table unchanged.
            Dim rowPedidos_CabeceraRow As Pedidos_CabeceraRow = CType(Me.NewRow,Pedidos_CabeceraRow)
            ' Values are listed in column ordinal order, because ItemArray assigns element i to
            ' the column at ordinal i. Serie_Pedido, element 0, goes to ordinal 0, and
            ' Pedido_Validado, element 50, goes to the last column. Many neighbours share the
            ' Decimal type, so swapping Por_IVA_1 and Por_RE_1 here would not fail; each value
            ' would simply land in the other's column.
            Dim columnValuesArray() As Object = New Object() {Serie_Pedido, Cod_Pedido, Cod_Proveedor, Fecha_Pedido, Fecha_Entrega, Cod_Pedido_Proveedor, Servido, Plazo_Entrega, Lugar_Entrega, Solicitado_Por, A_la_atencion_de, Cod_IVA_1, Por_IVA_1, Por_RE_1, Total_Base_1, Total_IVA_1, Total_RE_1, Cod_IVA_2, Por_IVA_2, Por_RE_2, Total_Base_2, Total_IVA_2, Total_RE_2, Cod_IVA_3, Por_IVA_3, Por_RE_3, Total_Base_3, Total_IVA_3, Total_RE_3, Cod_IVA_4, Por_IVA_4, Por_RE_4, Total_Base_4, Total_IVA_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, Por_RE_5, Total_Base_5, Total_IVA_5, Total_RE_5, Total_Base, Total_IVA, Total_RE, Total_Pedido, Total_Servido, Total_Pendiente, Trasp_Comunicaciones, Fecha_Trasp_Comunic, Tiene_RE, Pedido_Validado}
            ' Setting ItemArray converts every element to its column's type. A value that cannot
            ' be converted throws before the row is added, and an array longer than the column
            ' count is rejected with ArgumentException.
            rowPedidos_CabeceraRow.ItemArray = columnValuesArray
            ' Adding only after the values are set means RowChanging and RowChanged handlers see a
            ' complete header. Rows.Add also checks the table's constraints; on a violation the
            ' row stays detached and the exception reaches the caller.
            Me.Rows.Add(rowPedidos_CabeceraRow)
            ' The returned row is attached with RowState Added until AcceptChanges, so a table
            ' adapter update would send it as an insert.
            Return rowPedidos_CabeceraRow
        End Function

        ''' <summary>
        ''' Copies the table's schema without its rows. The base Clone creates the copy through
        ''' CreateInstance, so the copy is already a Pedidos_CabeceraDataTable with its own Columns
        ''' collection.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Pedidos_CabeceraDataTable = CType(MyBase.Clone,Pedidos_CabeceraDataTable)
            ' InitVars points the clone's cached column fields at the clone's own Columns entries.
            ' Without this call, the typed ...Column properties and the row accessors of the clone
            ' would use fields that do not match its columns.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory the DataTable base calls during Clone and Copy, so copies keep this derived type
        ''' and its typed members instead of becoming a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Pedidos_CabeceraDataTable()
        End Function
    End Class

    Partial Public Class Pedidos_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, typed, cached by the constructor; every property reaches its column object
        ''' through it.
        ''' </summary>
        Private tablePedidos_Cabecera As Pedidos_CabeceraDataTable

        ''' <summary>
        ''' Declared Friend, so rows are created only through the table's DataRowBuilder, as NewRow
        ''' does, and never directly by code outside the assembly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table, so Me.Table is
            ' available here. Casting it once spares each of the 51 properties a cast on every
            ' access.
            Me.tablePedidos_Cabecera = CType(Me.Table,Pedidos_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Reads cast the stored Object with CType directly. A null Serie_Pedido cell therefore
        ''' surfaces as InvalidCastException, not as the StrongTypingException thrown by the line
        ''' and sub-line rows. Test with row.IsNull(table.Serie_PedidoColumn) before reading any
        ''' header column that may be null.
        ''' </summary>
        Public Property Serie_Pedido() As String
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Serie_PedidoColumn),String)
            End Get
            Set
                ' Writing through the row indexer converts value to the column type. Outside
                ' BeginEdit it raises RowChanging and RowChanged with DataRowAction.Change at
                ' once; inside BeginEdit those notifications wait for EndEdit. Writing to a
                ' Deleted row throws DeletedRowInaccessibleException.
                Me(Me.tablePedidos_Cabecera.Serie_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The same pair of names, Serie_Pedido and Cod_Pedido, opens the column lists of
        ''' Pedidos_Lineas and Pedidos_Sublineas_TyC. A null cell here makes the Decimal cast throw
        ''' InvalidCastException.
        ''' </summary>
        Public Property Cod_Pedido() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Cod_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Cod_PedidoColumn) = value
            End Set
        End Property

        Public Property Cod_Proveedor() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Cod_ProveedorColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Cod_ProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For Date properties, a DBNull cell throws InvalidCastException from CType. No
        ''' placeholder date is returned for a missing value.
        ''' </summary>
        Public Property Fecha_Pedido() As Date
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Fecha_PedidoColumn),Date)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Fecha_PedidoColumn) = value
            End Set
        End Property

        Public Property Fecha_Entrega() As Date
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Fecha_EntregaColumn),Date)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Fecha_EntregaColumn) = value
            End Set
        End Property

        Public Property Cod_Pedido_Proveedor() As String
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Cod_Pedido_ProveedorColumn),String)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Cod_Pedido_ProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Servido is a Decimal on the header, while Trasp_Comunicaciones, Tiene_RE and
        ''' Pedido_Validado are Boolean, so code that tests Servido must compare numbers rather than
        ''' truth values.
        ''' </summary>
        Public Property Servido() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.ServidoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.ServidoColumn) = value
            End Set
        End Property

        Public Property Plazo_Entrega() As String
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Plazo_EntregaColumn),String)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Plazo_EntregaColumn) = value
            End Set
        End Property

        Public Property Lugar_Entrega() As String
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Lugar_EntregaColumn),String)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Lugar_EntregaColumn) = value
            End Set
        End Property

        Public Property Solicitado_Por() As String
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Solicitado_PorColumn),String)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Solicitado_PorColumn) = value
            End Set
        End Property

        Public Property A_la_atencion_de() As String
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.A_la_atencion_deColumn),String)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.A_la_atencion_deColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Slot 1 of the tax breakdown. The same six-property pattern repeats for slots 2 to 5,
        ''' each reading and writing only its own column with no cross-checks, so writing Por_IVA_1
        ''' leaves Total_IVA_1 as it was.
        ''' </summary>
        Public Property Cod_IVA_1() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Cod_IVA_1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Cod_IVA_1Column) = value
            End Set
        End Property

        Public Property Por_IVA_1() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_IVA_1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_IVA_1Column) = value
            End Set
        End Property

        Public Property Por_RE_1() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_RE_1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_RE_1Column) = value
            End Set
        End Property

        Public Property Total_Base_1() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_Base_1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_Base_1Column) = value
            End Set
        End Property

        Public Property Total_IVA_1() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_IVA_1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_IVA_1Column) = value
            End Set
        End Property

        Public Property Total_RE_1() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_RE_1Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_RE_1Column) = value
            End Set
        End Property

        Public Property Cod_IVA_2() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Cod_IVA_2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Cod_IVA_2Column) = value
            End Set
        End Property

        Public Property Por_IVA_2() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_IVA_2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_IVA_2Column) = value
            End Set
        End Property

        Public Property Por_RE_2() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_RE_2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_RE_2Column) = value
            End Set
        End Property

        Public Property Total_Base_2() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_Base_2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_Base_2Column) = value
            End Set
        End Property

        Public Property Total_IVA_2() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_IVA_2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_IVA_2Column) = value
            End Set
        End Property

        Public Property Total_RE_2() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_RE_2Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_RE_2Column) = value
            End Set
        End Property

        Public Property Cod_IVA_3() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Cod_IVA_3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Cod_IVA_3Column) = value
            End Set
        End Property

        Public Property Por_IVA_3() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_IVA_3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_IVA_3Column) = value
            End Set
        End Property

        Public Property Por_RE_3() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_RE_3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_RE_3Column) = value
            End Set
        End Property

        Public Property Total_Base_3() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_Base_3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_Base_3Column) = value
            End Set
        End Property

        Public Property Total_IVA_3() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_IVA_3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_IVA_3Column) = value
            End Set
        End Property

        Public Property Total_RE_3() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_RE_3Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_RE_3Column) = value
            End Set
        End Property

        Public Property Cod_IVA_4() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Cod_IVA_4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Cod_IVA_4Column) = value
            End Set
        End Property

        Public Property Por_IVA_4() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_IVA_4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_IVA_4Column) = value
            End Set
        End Property

        Public Property Por_RE_4() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_RE_4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_RE_4Column) = value
            End Set
        End Property

        Public Property Total_Base_4() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_Base_4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_Base_4Column) = value
            End Set
        End Property

        Public Property Total_IVA_4() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_IVA_4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_IVA_4Column) = value
            End Set
        End Property

        Public Property Total_RE_4() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_RE_4Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_RE_4Column) = value
            End Set
        End Property

        Public Property Cod_IVA_5() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Cod_IVA_5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Cod_IVA_5Column) = value
            End Set
        End Property

        Public Property Por_IVA_5() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_IVA_5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_IVA_5Column) = value
            End Set
        End Property

        Public Property Por_RE_5() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Por_RE_5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Por_RE_5Column) = value
            End Set
        End Property

        Public Property Total_Base_5() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_Base_5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_Base_5Column) = value
            End Set
        End Property

        Public Property Total_IVA_5() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_IVA_5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_IVA_5Column) = value
            End Set
        End Property

        Public Property Total_RE_5() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_RE_5Column),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_RE_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Overall base, stored independently of the five Total_Base_n slots; assigning a slot does
        ''' not touch this cell.
        ''' </summary>
        Public Property Total_Base() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_BaseColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_BaseColumn) = value
            End Set
        End Property

        Public Property Total_IVA() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_IVAColumn) = value
            End Set
        End Property

        Public Property Total_RE() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_REColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_REColumn) = value
            End Set
        End Property

        Public Property Total_Pedido() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_PedidoColumn) = value
            End Set
        End Property

        Public Property Total_Servido() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_ServidoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_ServidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored pending amount; writing Total_Servido or Total_Pedido leaves it unchanged.
        ''' </summary>
        Public Property Total_Pendiente() As Decimal
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Total_PendienteColumn),Decimal)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Total_PendienteColumn) = value
            End Set
        End Property

        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Trasp_ComunicacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A row added through the 51-value overload always gets a concrete date here, because the
        ''' Date parameter cannot carry DBNull. A null can only appear through the row indexer or
        ''' through data loaded into the table.
        ''' </summary>
        Public Property Fecha_Trasp_Comunic() As Date
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Fecha_Trasp_ComunicColumn),Date)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Fecha_Trasp_ComunicColumn) = value
            End Set
        End Property

        Public Property Tiene_RE() As Boolean
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Tiene_REColumn),Boolean)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Tiene_REColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as Boolean through CType, so a null cell throws InvalidCastException instead of
        ''' reading as False.
        ''' </summary>
        Public Property Pedido_Validado() As Boolean
            Get
                Return CType(Me(Me.tablePedidos_Cabecera.Pedido_ValidadoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePedidos_Cabecera.Pedido_ValidadoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments that pair a header row with its DataRowAction. Both are fixed at
    ''' construction and exposed read-only, so one handler cannot change what later handlers see.
    ''' </summary>
    Public Class Pedidos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Pedidos_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores row and action unchanged. A Nothing row is accepted here and is later returned by
        ''' Row.
        ''' </summary>
        Public Sub New(ByVal row As Pedidos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Pedidos_CabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports why the notification fired. For example, DataRowAction.Add means the row was
        ''' attached by Rows.Add, Change means a setter wrote outside an edit, and Delete means
        ''' Delete was called.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PedidoCompraImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidoCompraImpresionAuxRow)

        ''' <summary>
        ''' Backing field is created by InitClass for a new table and looked up again by name in
        ''' InitVars for a clone.
        ''' </summary>
        Public ReadOnly Property Proveedor_NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Nif
            End Get
        End Property

        Public ReadOnly Property Proveedor_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Telefono
            End Get
        End Property

        Public ReadOnly Property Empresa_Nombre_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa_Nombre_Fiscal
            End Get
        End Property

        Public ReadOnly Property Empresa_Nombre_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa_Nombre_Comercial
            End Get
        End Property

        Public ReadOnly Property Empresa_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa_Direccion
            End Get
        End Property

        Public ReadOnly Property Empresa_PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa_Poblacion
            End Get
        End Property

        Public ReadOnly Property Empresa_NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa_NIF
            End Get
        End Property

        Public ReadOnly Property Empresa_TelefonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa_Telefonos
            End Get
        End Property

        Public ReadOnly Property Proveedor_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Fax
            End Get
        End Property

        Public ReadOnly Property Proveedor_E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_E_Mail
            End Get
        End Property

        ''' <summary>
        ''' Includes rows in Deleted state until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder below makes every row of this table a
        ''' PedidoCompraImpresionAuxRow. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidoCompraImpresionAuxRow
            Get
                Return CType(Me.Rows(index),PedidoCompraImpresionAuxRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row from NewPedidoCompraImpresionAuxRow. A row already in a table is rejected
        ''' with ArgumentException, and a successful add runs OnRowChanging and OnRowChanged below
        ''' with DataRowAction.Add.
        ''' </summary>
        Public Overloads Sub AddPedidoCompraImpresionAuxRow(ByVal row As PedidoCompraImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Every parameter is Object, matching the Object columns, so a caller may pass
        ''' DBNull.Value for a missing field or a value of any type; nothing is converted. For
        ''' example, passing DBNull.Value as Proveedor_Fax makes IsProveedor_FaxNull return True on
        ''' the returned row.
        ''' </summary>
        Public Overloads Function AddPedidoCompraImpresionAuxRow( _
                    ByVal Serie_Pedido As Object,  _
                    ByVal Cod_Pedido As Object,  _
                    ByVal Proveedor_Nombre As Object,  _
                    ByVal Proveedor_Direccion As Object,  _
                    ByVal Proveedor_Poblacion As Object,  _
                    ByVal Proveedor_Codigo_Postal As Object,  _
                    ByVal Proveedor_Provincia As Object,  _
                    ByVal Proveedor_Nif As Object,  _
                    ByVal Proveedor_Telefono As Object,  _
                    ByVal Empresa_Nombre_Fiscal As Object,  _
                    ByVal Empresa_Nombre_Comercial As Object,  _
                    ByVal Empresa_Direccion As Object,  _
                    ByVal Empresa_Poblacion As Object,  _
                    ByVal Empresa_NIF As Object,  _
                    ByVal Empresa_Telefonos As Object,  _
                    ByVal Proveedor_Fax As Object,  _
                    ByVal Proveedor_E_Mail As Object) As PedidoCompraImpresionAuxRow
            ' Detached row; NewRowFromBuilder guarantees it is a PedidoCompraImpresionAuxRow, so
            ' the cast cannot fail.
            Dim rowPedidoCompraImpresionAuxRow As PedidoCompraImpresionAuxRow = CType(Me.NewRow,PedidoCompraImpresionAuxRow)
            ' The 17 values follow InitClass's order: Serie_Pedido at ordinal 0,
            ' Proveedor_Telefono at 8, Empresa_Nombre_Fiscal at 9, Proveedor_Fax at 15 and
            ' Proveedor_E_Mail at 16. Every column is Object, so a value placed at the wrong
            ' position raises no error; it just sits in the wrong column.
            Dim columnValuesArray() As Object = New Object() {Serie_Pedido, Cod_Pedido, Proveedor_Nombre, Proveedor_Direccion, Proveedor_Poblacion, Proveedor_Codigo_Postal, Proveedor_Provincia, Proveedor_Nif, Proveedor_Telefono, Empresa_Nombre_Fiscal, Empresa_Nombre_Comercial, Empresa_Direccion, Empresa_Poblacion, Empresa_NIF, Empresa_Telefonos, Proveedor_Fax, Proveedor_E_Mail}
            ' With Object columns no element needs conversion, so this assignment cannot fail
            ' because of the types of the values.
            rowPedidoCompraImpresionAuxRow.ItemArray = columnValuesArray
            ' Rows.Add triggers OnRowChanging and then OnRowChanged with DataRowAction.Add. These
            ' in turn raise PedidoCompraImpresionAuxRowChanging and
            ' PedidoCompraImpresionAuxRowChanged.
            Me.Rows.Add(rowPedidoCompraImpresionAuxRow)
            Return rowPedidoCompraImpresionAuxRow
        End Function

        ''' <summary>
        ''' Schema-only copy. CreateInstance makes the base Clone return this type, and InitVars
        ''' then rebinds the column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidoCompraImpresionAuxDataTable = CType(MyBase.Clone,PedidoCompraImpresionAuxDataTable)
            ' Rebinds the 17 fields to the clone's columns by name. Skipping it would leave the
            ' clone's column properties and row accessors working through unbound fields.
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets DataTable.Clone and Copy produce a PedidoCompraImpresionAuxDataTable instead of
            ' a plain DataTable.
            Return New PedidoCompraImpresionAuxDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name. DataColumnCollection returns Nothing for a name it lacks,
        ''' so renaming a column in InitClass without updating the string here leaves the field
        ''' Nothing, and the matching row accessors then throw ArgumentNullException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie_Pedido = MyBase.Columns("Serie_Pedido")
            Me.columnCod_Pedido = MyBase.Columns("Cod_Pedido")
            Me.columnProveedor_Nombre = MyBase.Columns("Proveedor_Nombre")
            Me.columnProveedor_Direccion = MyBase.Columns("Proveedor_Direccion")
            Me.columnProveedor_Poblacion = MyBase.Columns("Proveedor_Poblacion")
            Me.columnProveedor_Codigo_Postal = MyBase.Columns("Proveedor_Codigo_Postal")
            Me.columnProveedor_Provincia = MyBase.Columns("Proveedor_Provincia")
            Me.columnProveedor_Nif = MyBase.Columns("Proveedor_Nif")
            Me.columnProveedor_Telefono = MyBase.Columns("Proveedor_Telefono")
            Me.columnEmpresa_Nombre_Fiscal = MyBase.Columns("Empresa_Nombre_Fiscal")
            Me.columnEmpresa_Nombre_Comercial = MyBase.Columns("Empresa_Nombre_Comercial")
            Me.columnEmpresa_Direccion = MyBase.Columns("Empresa_Direccion")
            Me.columnEmpresa_Poblacion = MyBase.Columns("Empresa_Poblacion")
            Me.columnEmpresa_NIF = MyBase.Columns("Empresa_NIF")
            Me.columnEmpresa_Telefonos = MyBase.Columns("Empresa_Telefonos")
            Me.columnProveedor_Fax = MyBase.Columns("Proveedor_Fax")
            Me.columnProveedor_E_Mail = MyBase.Columns("Proveedor_E_Mail")
        End Sub

        ''' <summary>
        ''' Builds the schema of a new table: 17 columns, all of type Object, added in the fixed
        ''' order that gives them ordinals 0 to 16. Because the type is Object, a cell keeps
        ''' whatever the caller stored; a String put in Cod_Pedido stays a String, and no conversion
        ''' error is raised on write.
        ''' </summary>
        Private Sub InitClass()
            ' The arguments are name, data type, expression and mapping. Nothing as expression
            ' makes the column store values rather than compute them, and MappingType.Element
            ' writes the column as a child element when the DataSet is serialized to XML.
            Me.columnSerie_Pedido = New Global.System.Data.DataColumn("Serie_Pedido", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add assigns the next ordinal and throws DuplicateNameException if the name
            ' is already present, so each name must be unique within the table.
            MyBase.Columns.Add(Me.columnSerie_Pedido)
            Me.columnCod_Pedido = New Global.System.Data.DataColumn("Cod_Pedido", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido)
            Me.columnProveedor_Nombre = New Global.System.Data.DataColumn("Proveedor_Nombre", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Nombre)
            Me.columnProveedor_Direccion = New Global.System.Data.DataColumn("Proveedor_Direccion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Direccion)
            Me.columnProveedor_Poblacion = New Global.System.Data.DataColumn("Proveedor_Poblacion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Poblacion)
            Me.columnProveedor_Codigo_Postal = New Global.System.Data.DataColumn("Proveedor_Codigo_Postal", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Codigo_Postal)
            Me.columnProveedor_Provincia = New Global.System.Data.DataColumn("Proveedor_Provincia", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Provincia)
            Me.columnProveedor_Nif = New Global.System.Data.DataColumn("Proveedor_Nif", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Nif)
            Me.columnProveedor_Telefono = New Global.System.Data.DataColumn("Proveedor_Telefono", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Telefono)
            Me.columnEmpresa_Nombre_Fiscal = New Global.System.Data.DataColumn("Empresa_Nombre_Fiscal", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa_Nombre_Fiscal)
            Me.columnEmpresa_Nombre_Comercial = New Global.System.Data.DataColumn("Empresa_Nombre_Comercial", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa_Nombre_Comercial)
            Me.columnEmpresa_Direccion = New Global.System.Data.DataColumn("Empresa_Direccion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa_Direccion)
            Me.columnEmpresa_Poblacion = New Global.System.Data.DataColumn("Empresa_Poblacion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa_Poblacion)
            Me.columnEmpresa_NIF = New Global.System.Data.DataColumn("Empresa_NIF", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa_NIF)
            Me.columnEmpresa_Telefonos = New Global.System.Data.DataColumn("Empresa_Telefonos", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa_Telefonos)
            Me.columnProveedor_Fax = New Global.System.Data.DataColumn("Proveedor_Fax", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Fax)
            Me.columnProveedor_E_Mail = New Global.System.Data.DataColumn("Proveedor_E_Mail", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_E_Mail)
        End Sub

        ''' <summary>
        ''' Returns a detached row. It appears in Rows only after AddPedidoCompraImpresionAuxRow, so
        ''' a row that is never added is simply discarded.
        ''' </summary>
        Public Function NewPedidoCompraImpresionAuxRow() As PedidoCompraImpresionAuxRow
            Return CType(Me.NewRow,PedidoCompraImpresionAuxRow)
        End Function

        ''' <summary>
        ''' The DataTable calls this for every row it creates, whether through NewRow, loading or
        ''' importing. That is what makes every row of this table a PedidoCompraImpresionAuxRow,
        ''' which the casts in Item and in the event overrides depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidoCompraImpresionAuxRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to the base class, so row arrays it builds, such as the result of
        ''' Select, have this typed element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidoCompraImpresionAuxRow)
        End Function

        ''' <summary>
        ''' Calling the base first lets untyped RowChanged handlers run before the typed ones. The
        ''' cast of e.Row relies on NewRowFromBuilder. RaiseEvent does nothing when no handler is
        ''' attached.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidoCompraImpresionAuxRowChanged(Me, New PedidoCompraImpresionAuxRowChangeEvent(CType(e.Row,PedidoCompraImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the change takes effect. An exception thrown by a handler of the typed
        ''' event propagates out of the Add, setter or EndEdit that caused it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidoCompraImpresionAuxRowChanging(Me, New PedidoCompraImpresionAuxRowChangeEvent(CType(e.Row,PedidoCompraImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is already in Deleted state here. Handlers can still pass it around, but reading
        ''' its current values throws DeletedRowInaccessibleException; only DataRowVersion.Original
        ''' remains readable, when the row has one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidoCompraImpresionAuxRowDeleted(Me, New PedidoCompraImpresionAuxRowChangeEvent(CType(e.Row,PedidoCompraImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the state changes, so handlers of the typed Deleting event can still read
        ''' the row's current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidoCompraImpresionAuxRowDeleting(Me, New PedidoCompraImpresionAuxRowChangeEvent(CType(e.Row,PedidoCompraImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' delete would reach a database through an adapter; call Delete on the row for that. A row
        ''' that is not in this table makes Remove throw.
        ''' </summary>
        Public Sub RemovePedidoCompraImpresionAuxRow(ByVal row As PedidoCompraImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidoCompraImpresionAuxRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cached once so each property reaches its column object without a cast.
        ''' </summary>
        Private tablePedidoCompraImpresionAux As PedidoCompraImpresionAuxDataTable

        ''' <summary>
        ''' Reached through NewRowFromBuilder, which passes a builder from this table, so the cast
        ''' of Me.Table below succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidoCompraImpresionAux = CType(Me.Table,PedidoCompraImpresionAuxDataTable)
        End Sub

        ''' <summary>
        ''' Returns the cell exactly as stored, so a null cell comes back as DBNull.Value rather
        ''' than Nothing. Test IsSerie_PedidoNull before using the value as text.
        ''' </summary>
        Public Property Serie_Pedido() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Serie_PedidoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Pedido' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores value as given, because the column is Object. Assigning DBNull.Value here
                ' has the same effect as SetSerie_PedidoNull.
                Me(Me.tablePedidoCompraImpresionAux.Serie_PedidoColumn) = value
            End Set
        End Property

        Public Property Cod_Pedido() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Cod_PedidoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Pedido' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Cod_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like every property of this row, reads return the stored object unconverted; callers
        ''' convert it to the type they need.
        ''' </summary>
        Public Property Proveedor_Nombre() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_NombreColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Nombre' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_NombreColumn) = value
            End Set
        End Property

        Public Property Proveedor_Direccion() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_DireccionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Direccion' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_DireccionColumn) = value
            End Set
        End Property

        Public Property Proveedor_Poblacion() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_PoblacionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Poblacion' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_PoblacionColumn) = value
            End Set
        End Property

        Public Property Proveedor_Codigo_Postal() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_Codigo_PostalColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Codigo_Postal' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Proveedor_Provincia() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_ProvinciaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Provincia' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_ProvinciaColumn) = value
            End Set
        End Property

        Public Property Proveedor_Nif() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_NifColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Nif' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_NifColumn) = value
            End Set
        End Property

        Public Property Proveedor_Telefono() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_TelefonoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Telefono' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_TelefonoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Company data sits in the same row as supplier data, so each row of this table carries
        ''' both sets side by side.
        ''' </summary>
        Public Property Empresa_Nombre_Fiscal() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Empresa_Nombre_FiscalColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empresa_Nombre_Fiscal' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Empresa_Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Empresa_Nombre_Comercial() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Empresa_Nombre_ComercialColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empresa_Nombre_Comercial' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Empresa_Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Empresa_Direccion() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Empresa_DireccionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empresa_Direccion' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Empresa_DireccionColumn) = value
            End Set
        End Property

        Public Property Empresa_Poblacion() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Empresa_PoblacionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empresa_Poblacion' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Empresa_PoblacionColumn) = value
            End Set
        End Property

        Public Property Empresa_NIF() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Empresa_NIFColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empresa_NIF' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Empresa_NIFColumn) = value
            End Set
        End Property

        Public Property Empresa_Telefonos() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Empresa_TelefonosColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empresa_Telefonos' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Empresa_TelefonosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Proveedor_Fax sits at ordinal 15, after the company columns, matching its position in
        ''' the Add overload.
        ''' </summary>
        Public Property Proveedor_Fax() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_FaxColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Fax' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_FaxColumn) = value
            End Set
        End Property

        Public Property Proveedor_E_Mail() As Object
            Get
                Try 
                    Return CType(Me(Me.tablePedidoCompraImpresionAux.Proveedor_E_MailColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_E_Mail' in table 'PedidoCompraImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidoCompraImpresionAux.Proveedor_E_MailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the current value is DBNull. Callers use it before converting the Object
        ''' returned by Serie_Pedido.
        ''' </summary>
        Public Function IsSerie_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Serie_PedidoColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Writing it raises RowChanging and RowChanged like any
        ''' setter.
        ''' </summary>
        Public Sub SetSerie_PedidoNull()
            Me(Me.tablePedidoCompraImpresionAux.Serie_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Cod_PedidoColumn)
        End Function

        Public Sub SetCod_PedidoNull()
            Me(Me.tablePedidoCompraImpresionAux.Cod_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_NombreNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_NombreColumn)
        End Function

        Public Sub SetProveedor_NombreNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_DireccionNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_DireccionColumn)
        End Function

        Public Sub SetProveedor_DireccionNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_PoblacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_PoblacionColumn)
        End Function

        Public Sub SetProveedor_PoblacionNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_Codigo_PostalNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_Codigo_PostalColumn)
        End Function

        Public Sub SetProveedor_Codigo_PostalNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_Codigo_PostalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_ProvinciaNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_ProvinciaColumn)
        End Function

        Public Sub SetProveedor_ProvinciaNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_NifNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_NifColumn)
        End Function

        Public Sub SetProveedor_NifNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_NifColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_TelefonoNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_TelefonoColumn)
        End Function

        Public Sub SetProveedor_TelefonoNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_TelefonoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpresa_Nombre_FiscalNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Empresa_Nombre_FiscalColumn)
        End Function

        Public Sub SetEmpresa_Nombre_FiscalNull()
            Me(Me.tablePedidoCompraImpresionAux.Empresa_Nombre_FiscalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpresa_Nombre_ComercialNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Empresa_Nombre_ComercialColumn)
        End Function

        Public Sub SetEmpresa_Nombre_ComercialNull()
            Me(Me.tablePedidoCompraImpresionAux.Empresa_Nombre_ComercialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpresa_DireccionNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Empresa_DireccionColumn)
        End Function

        Public Sub SetEmpresa_DireccionNull()
            Me(Me.tablePedidoCompraImpresionAux.Empresa_DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpresa_PoblacionNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Empresa_PoblacionColumn)
        End Function

        Public Sub SetEmpresa_PoblacionNull()
            Me(Me.tablePedidoCompraImpresionAux.Empresa_PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpresa_NIFNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Empresa_NIFColumn)
        End Function

        Public Sub SetEmpresa_NIFNull()
            Me(Me.tablePedidoCompraImpresionAux.Empresa_NIFColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpresa_TelefonosNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Empresa_TelefonosColumn)
        End Function

        Public Sub SetEmpresa_TelefonosNull()
            Me(Me.tablePedidoCompraImpresionAux.Empresa_TelefonosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_FaxNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_FaxColumn)
        End Function

        Public Sub SetProveedor_FaxNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_FaxColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Proveedor_E_Mail is the last column, ordinal 16; this checks it for DBNull.
        ''' </summary>
        Public Function IsProveedor_E_MailNull() As Boolean
            Return Me.IsNull(Me.tablePedidoCompraImpresionAux.Proveedor_E_MailColumn)
        End Function

        Public Sub SetProveedor_E_MailNull()
            Me(Me.tablePedidoCompraImpresionAux.Proveedor_E_MailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Immutable event arguments for PedidoCompraImpresionAux notifications, built anew by each
    ''' OnRow override.
    ''' </summary>
    Public Class PedidoCompraImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidoCompraImpresionAuxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores row and action exactly as the table passes them from the base
        ''' DataRowChangeEventArgs.
        ''' </summary>
        Public Sub New(ByVal row As PedidoCompraImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidoCompraImpresionAuxRow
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

    Partial Public Class Pedidos_Sublineas_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Pedidos_Sublineas_TyCRow)
        ''' <summary>
        ''' The ten column fields. InitClass fills them in a new table and InitVars in a clone;
        ''' every typed accessor of the row reads through them.
        ''' </summary>
        Private columnSerie_Pedido As Global.System.Data.DataColumn
        Private columnCod_Pedido As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnUds_Servidas As Global.System.Data.DataColumn
        Private columnUds_Pendientes As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds a standalone table. It sets the name, then creates the columns between BeginInit
        ''' and EndInit, so the table finishes initializing in one step.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The name under which the DataSet and table mappings find this table. Changing it
            ' breaks name lookups such as Tables("Pedidos_Sublineas_TyC").
            Me.TableName = "Pedidos_Sublineas_TyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a typed table that copies the settings of an existing table, without any of its
        ''' columns. The source table must belong to a DataSet, since table.DataSet is read in each
        ''' comparison, and a Nothing DataSet throws NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' DataSet. Otherwise they are left alone, so the new table keeps following the
            ' DataSet's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their names. A source table using es-ES inside a DataSet
            ' using en-US therefore passes es-ES on, while one matching its DataSet copies
            ' nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level counterpart to compare against, so
            ' they are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Serie_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Pedido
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

        ''' <summary>
        ''' D1, D2 and D3 are Decimal columns at ordinals 4, 5 and 6, between Cod_Articulo and Uds.
        ''' </summary>
        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property Uds_ServidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Servidas
            End Get
        End Property

        Public ReadOnly Property Uds_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Pendientes
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows in Deleted state.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access; an out-of-range index throws IndexOutOfRangeException. The cast
        ''' relies on NewRowFromBuilder creating only Pedidos_Sublineas_TyCRow instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Pedidos_Sublineas_TyCRow
            Get
                Return CType(Me.Rows(index),Pedidos_Sublineas_TyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from the OnRow overrides below, always after the base DataTable event of the same
        ''' kind, with the row already typed.
        ''' </summary>
        Public Event Pedidos_Sublineas_TyCRowChanging As Pedidos_Sublineas_TyCRowChangeEventHandler

        Public Event Pedidos_Sublineas_TyCRowChanged As Pedidos_Sublineas_TyCRowChangeEventHandler

        Public Event Pedidos_Sublineas_TyCRowDeleting As Pedidos_Sublineas_TyCRowChangeEventHandler

        Public Event Pedidos_Sublineas_TyCRowDeleted As Pedidos_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Attaches a row from NewPedidos_Sublineas_TyCRow. Rows.Add throws ArgumentException for a
        ''' row already in a table, and it raises Pedidos_Sublineas_TyCRowChanging and
        ''' Pedidos_Sublineas_TyCRowChanged with DataRowAction.Add.
        ''' </summary>
        Public Overloads Sub AddPedidos_Sublineas_TyCRow(ByVal row As Pedidos_Sublineas_TyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Ten values: Serie_Pedido is a String and the other nine are Decimal, so this overload
        ''' can never store DBNull in a numeric cell. For a partial row, use
        ''' NewPedidos_Sublineas_TyCRow, set what is known, call the Set...Null methods for the
        ''' rest, then add it.
        ''' </summary>
        Public Overloads Function AddPedidos_Sublineas_TyCRow( _
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Uds_Servidas As Decimal,  _
                    ByVal Uds_Pendientes As Decimal) As Pedidos_Sublineas_TyCRow
            Dim rowPedidos_Sublineas_TyCRow As Pedidos_Sublineas_TyCRow = CType(Me.NewRow,Pedidos_Sublineas_TyCRow)
            ' Ordinals: Serie_Pedido 0, Cod_Pedido 1, Linea 2, Cod_Articulo 3, D1 4, D2 5, D3 6,
            ' Uds 7, Uds_Servidas 8, Uds_Pendientes 9. Swapping Uds_Servidas and Uds_Pendientes
            ' here would store each in the other's column without any error.
            Dim columnValuesArray() As Object = New Object() {Serie_Pedido, Cod_Pedido, Linea, Cod_Articulo, D1, D2, D3, Uds, Uds_Servidas, Uds_Pendientes}
            ' Values are converted to the column types, String and Decimal, which already match
            ' the parameter types, so no conversion changes them.
            rowPedidos_Sublineas_TyCRow.ItemArray = columnValuesArray
            ' Attaching last means handlers of the typed Changed event see all ten values.
            Me.Rows.Add(rowPedidos_Sublineas_TyCRow)
            Return rowPedidos_Sublineas_TyCRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Pedidos_Sublineas_TyCDataTable = CType(MyBase.Clone,Pedidos_Sublineas_TyCDataTable)
            ' Rebinds the ten fields to the clone's columns, so the clone's accessors read the
            ' clone's data.
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets Clone and Copy keep the Pedidos_Sublineas_TyCDataTable type.
            Return New Pedidos_Sublineas_TyCDataTable()
        End Function

        ''' <summary>
        ''' Name lookups must match the names used in InitClass exactly; a mismatched name leaves
        ''' its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie_Pedido = MyBase.Columns("Serie_Pedido")
            Me.columnCod_Pedido = MyBase.Columns("Cod_Pedido")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnUds_Servidas = MyBase.Columns("Uds_Servidas")
            Me.columnUds_Pendientes = MyBase.Columns("Uds_Pendientes")
        End Sub

        ''' <summary>
        ''' Creates the ten columns in ordinal order: Serie_Pedido as String and the other nine as
        ''' Decimal. A Decimal column keeps fractional quantities such as 2.5 exactly.
        ''' </summary>
        Private Sub InitClass()
            ' No expression is set, so the value is stored rather than computed, and
            ' MappingType.Element serializes it as an XML child element.
            Me.columnSerie_Pedido = New Global.System.Data.DataColumn("Serie_Pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Pedido)
            Me.columnCod_Pedido = New Global.System.Data.DataColumn("Cod_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnUds_Servidas = New Global.System.Data.DataColumn("Uds_Servidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Servidas)
            Me.columnUds_Pendientes = New Global.System.Data.DataColumn("Uds_Pendientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Pendientes)
        End Sub

        ''' <summary>
        ''' Returns a detached, typed row with default values; it is not in Rows until
        ''' AddPedidos_Sublineas_TyCRow.
        ''' </summary>
        Public Function NewPedidos_Sublineas_TyCRow() As Pedidos_Sublineas_TyCRow
            Return CType(Me.NewRow,Pedidos_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Makes every row the table creates, including rows from NewRow and from loading, a
        ''' Pedidos_Sublineas_TyCRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Pedidos_Sublineas_TyCRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base class build typed row arrays, for example for Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Pedidos_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Base handlers run first; then the typed Changed event is raised with a new argument
        ''' object.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Pedidos_Sublineas_TyCRowChanged(Me, New Pedidos_Sublineas_TyCRowChangeEvent(CType(e.Row,Pedidos_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler of the typed Changing event that throws makes the operation that triggered it
        ''' fail with that exception.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Pedidos_Sublineas_TyCRowChanging(Me, New Pedidos_Sublineas_TyCRowChangeEvent(CType(e.Row,Pedidos_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is in Deleted state, so handlers can read only its Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Pedidos_Sublineas_TyCRowDeleted(Me, New Pedidos_Sublineas_TyCRowChangeEvent(CType(e.Row,Pedidos_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row still has current values, before the delete takes effect.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Pedidos_Sublineas_TyCRowDeleting(Me, New Pedidos_Sublineas_TyCRowChangeEvent(CType(e.Row,Pedidos_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, without leaving a Deleted entry for an adapter to process.
        ''' </summary>
        Public Sub RemovePedidos_Sublineas_TyCRow(ByVal row As Pedidos_Sublineas_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Pedidos_Sublineas_TyCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owning table, cached once for all ten properties.
        ''' </summary>
        Private tablePedidos_Sublineas_TyC As Pedidos_Sublineas_TyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the base constructor, so the cast happens here once
            ' rather than in each property.
            Me.tablePedidos_Sublineas_TyC = CType(Me.Table,Pedidos_Sublineas_TyCDataTable)
        End Sub

        ''' <summary>
        ''' Getter pattern for the typed properties: a DBNull cell makes CType throw
        ''' InvalidCastException. The Catch rethrows it as StrongTypingException with a message
        ''' naming the column and table, and keeps the original exception as InnerException.
        ''' </summary>
        Public Property Serie_Pedido() As String
            Get
                Try 
                    ' In VB, CType of DBNull to String throws rather than returning Nothing or an
                    ' empty String, which is why even this String property can fail.
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.Serie_PedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated. Other failures, such as
                    ' DeletedRowInaccessibleException on a deleted row, reach the caller
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Pedido' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.Serie_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Pedido on a sub-line is Decimal, like Cod_Pedido on the header.
        ''' </summary>
        Public Property Cod_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.Cod_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Pedido' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.Cod_PedidoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Worked case: with Uds holding DBNull, CType(DBNull.Value, Decimal) throws, and the
        ''' caller receives a StrongTypingException saying that 'Uds' in 'Pedidos_Sublineas_TyC' is
        ''' DBNull. Call IsUdsNull first to avoid it.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds_Servidas and Uds_Pendientes are stored beside Uds. Nothing here recalculates one
        ''' from the others, so setting Uds_Servidas leaves Uds_Pendientes unchanged.
        ''' </summary>
        Public Property Uds_Servidas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.Uds_ServidasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Servidas' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.Uds_ServidasColumn) = value
            End Set
        End Property

        Public Property Uds_Pendientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Sublineas_TyC.Uds_PendientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Pendientes' in table 'Pedidos_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Sublineas_TyC.Uds_PendientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uses DataRow.IsNull on the current version, so it is the safe test before reading
        ''' Serie_Pedido.
        ''' </summary>
        Public Function IsSerie_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.Serie_PedidoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value, the only way to empty a column, since the typed setter takes a
        ''' String or Decimal.
        ''' </summary>
        Public Sub SetSerie_PedidoNull()
            Me(Me.tablePedidos_Sublineas_TyC.Serie_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.Cod_PedidoColumn)
        End Function

        Public Sub SetCod_PedidoNull()
            Me(Me.tablePedidos_Sublineas_TyC.Cod_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePedidos_Sublineas_TyC.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tablePedidos_Sublineas_TyC.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tablePedidos_Sublineas_TyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tablePedidos_Sublineas_TyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tablePedidos_Sublineas_TyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use this before reading Uds to avoid the StrongTypingException described above.
        ''' </summary>
        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tablePedidos_Sublineas_TyC.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_ServidasNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.Uds_ServidasColumn)
        End Function

        Public Sub SetUds_ServidasNull()
            Me(Me.tablePedidos_Sublineas_TyC.Uds_ServidasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_PendientesNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Sublineas_TyC.Uds_PendientesColumn)
        End Function

        Public Sub SetUds_PendientesNull()
            Me(Me.tablePedidos_Sublineas_TyC.Uds_PendientesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Immutable event arguments for sub-line notifications, carrying the typed row and its
    ''' DataRowAction.
    ''' </summary>
    Public Class Pedidos_Sublineas_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Pedidos_Sublineas_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Pedidos_Sublineas_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Pedidos_Sublineas_TyCRow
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

    Partial Public Class TYCPedidoLinImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of TYCPedidoLinImpresionAuxRow)

        ''' <summary>
        ''' Creates the table under the name TYCPedidoLinImpresionAux, running InitClass between
        ''' BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The name by which the DataSet and any table mappings find this table.
            Me.TableName = "TYCPedidoLinImpresionAux"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies a source table's name, Prefix and MinimumCapacity, and its CaseSensitive, Locale
        ''' and Namespace only where they differ from its DataSet; the source must belong to a
        ''' DataSet.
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
        ''' Counts all rows in Rows, including those marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to TYCPedidoLinImpresionAuxRow; an index outside 0 to Count - 1
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TYCPedidoLinImpresionAuxRow
            Get
                Return CType(Me.Rows(index),TYCPedidoLinImpresionAuxRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised from the OnRow overrides below, after the base DataTable events.
        ''' </summary>
        Public Event TYCPedidoLinImpresionAuxRowChanging As TYCPedidoLinImpresionAuxRowChangeEventHandler

        Public Event TYCPedidoLinImpresionAuxRowChanged As TYCPedidoLinImpresionAuxRowChangeEventHandler

        Public Event TYCPedidoLinImpresionAuxRowDeleting As TYCPedidoLinImpresionAuxRowChangeEventHandler

        Public Event TYCPedidoLinImpresionAuxRowDeleted As TYCPedidoLinImpresionAuxRowChangeEventHandler

        ''' <summary>
        ''' Attaches a row from NewTYCPedidoLinImpresionAuxRow; a row that already belongs to a
        ''' table is rejected with ArgumentException.
        ''' </summary>
        Public Overloads Sub AddTYCPedidoLinImpresionAuxRow(ByVal row As TYCPedidoLinImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy of this type, followed by InitVars on the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TYCPedidoLinImpresionAuxDataTable = CType(MyBase.Clone,TYCPedidoLinImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets Clone and Copy return a TYCPedidoLinImpresionAuxDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TYCPedidoLinImpresionAuxDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        ''' <summary>
        ''' Detached, typed row that is not in Rows until it is added.
        ''' </summary>
        Public Function NewTYCPedidoLinImpresionAuxRow() As TYCPedidoLinImpresionAuxRow
            Return CType(Me.NewRow,TYCPedidoLinImpresionAuxRow)
        End Function

        ''' <summary>
        ''' Ensures every row this table creates is a TYCPedidoLinImpresionAuxRow, so the casts in
        ''' Item and the events hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TYCPedidoLinImpresionAuxRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type for the typed arrays it builds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TYCPedidoLinImpresionAuxRow)
        End Function

        ''' <summary>
        ''' Base RowChanged handlers run first, then TYCPedidoLinImpresionAuxRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TYCPedidoLinImpresionAuxRowChanged(Me, New TYCPedidoLinImpresionAuxRowChangeEvent(CType(e.Row,TYCPedidoLinImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the change takes effect; an exception from a handler stops the triggering
        ''' operation.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TYCPedidoLinImpresionAuxRowChanging(Me, New TYCPedidoLinImpresionAuxRowChangeEvent(CType(e.Row,TYCPedidoLinImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row has entered Deleted state.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TYCPedidoLinImpresionAuxRowDeleted(Me, New TYCPedidoLinImpresionAuxRowChangeEvent(CType(e.Row,TYCPedidoLinImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's current values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TYCPedidoLinImpresionAuxRowDeleting(Me, New TYCPedidoLinImpresionAuxRowChangeEvent(CType(e.Row,TYCPedidoLinImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Drops the row from the table at once, rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveTYCPedidoLinImpresionAuxRow(ByVal row As TYCPedidoLinImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TYCPedidoLinImpresionAuxRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owning table, cached by the constructor.
        ''' </summary>
        Private tableTYCPedidoLinImpresionAux As TYCPedidoLinImpresionAuxDataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder, with a builder from this table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTYCPedidoLinImpresionAux = CType(Me.Table,TYCPedidoLinImpresionAuxDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Immutable pair of row and DataRowAction for TYCPedidoLinImpresionAux notifications.
    ''' </summary>
    Public Class TYCPedidoLinImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TYCPedidoLinImpresionAuxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TYCPedidoLinImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TYCPedidoLinImpresionAuxRow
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

    Partial Public Class Pedidos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Pedidos_LineasRow)
        ''' <summary>
        ''' The 26 column fields of the lines table, filled by InitClass for a new table and by
        ''' InitVars for a clone.
        ''' </summary>
        Private columnSerie_Pedido As Global.System.Data.DataColumn
        Private columnCod_Pedido As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnDescripcion_Articulo As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnCoeficiente As Global.System.Data.DataColumn
        Private columnPrecio As Global.System.Data.DataColumn
        Private columnDto As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnUds_Regaladas As Global.System.Data.DataColumn
        Private columnCod_IVA As Global.System.Data.DataColumn
        Private columnPor_IVA As Global.System.Data.DataColumn
        Private columnPor_RE As Global.System.Data.DataColumn
        Private columnUds_Servidas As Global.System.Data.DataColumn
        Private columnUds_Pendientes As Global.System.Data.DataColumn
        Private columnUds_Servidas_Regalo As Global.System.Data.DataColumn
        Private columnUds_Pendientes_Regalo As Global.System.Data.DataColumn
        Private columnImporte_Servido As Global.System.Data.DataColumn
        Private columnImporte_Pendiente As Global.System.Data.DataColumn
        Private columnIndice_Coeficiente As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnFecha_Lote As Global.System.Data.DataColumn
        Private columnFecha_Caducidad As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn
        Private columnObservaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates the Pedidos_Lineas table and its 26 columns between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Pedidos_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table that belongs to a DataSet; CaseSensitive, Locale
        ''' and Namespace are copied only where they differ from that DataSet's values.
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

        Public ReadOnly Property Serie_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Pedido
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

        Public ReadOnly Property Descripcion_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Articulo
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        ''' <summary>
        ''' Coeficiente and Indice_Coeficiente are separate Decimal columns at ordinals 6 and 20.
        ''' These members store both without relating them to Uds or Precio.
        ''' </summary>
        Public ReadOnly Property CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeficiente
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property

        ''' <summary>
        ''' Total is a stored Decimal at ordinal 9. It is not computed from Uds, Precio or Dto here,
        ''' so editing those leaves Total unchanged.
        ''' </summary>
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Uds_RegaladasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Regaladas
            End Get
        End Property

        Public ReadOnly Property Cod_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_IVA
            End Get
        End Property

        Public ReadOnly Property Por_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_IVA
            End Get
        End Property

        Public ReadOnly Property Por_REColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_RE
            End Get
        End Property

        ''' <summary>
        ''' The served and pending counts, for both ordinary and free units (ordinals 14 to 17), are
        ''' stored values that nothing here keeps in step with Uds or Uds_Regaladas.
        ''' </summary>
        Public ReadOnly Property Uds_ServidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Servidas
            End Get
        End Property

        Public ReadOnly Property Uds_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Pendientes
            End Get
        End Property

        Public ReadOnly Property Uds_Servidas_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Servidas_Regalo
            End Get
        End Property

        Public ReadOnly Property Uds_Pendientes_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Pendientes_Regalo
            End Get
        End Property

        Public ReadOnly Property Importe_ServidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Servido
            End Get
        End Property

        Public ReadOnly Property Importe_PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente
            End Get
        End Property

        Public ReadOnly Property Indice_CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice_Coeficiente
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Lote and Fecha_Caducidad are Date columns at ordinals 22 and 23.
        ''' </summary>
        Public ReadOnly Property Fecha_LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Lote
            End Get
        End Property

        Public ReadOnly Property Fecha_CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Caducidad
            End Get
        End Property

        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, including rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional indexer; the cast relies on NewRowFromBuilder, and an out-of-range index
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Pedidos_LineasRow
            Get
                Return CType(Me.Rows(index),Pedidos_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised from the OnRow overrides below, each after the matching base
        ''' DataTable event.
        ''' </summary>
        Public Event Pedidos_LineasRowChanging As Pedidos_LineasRowChangeEventHandler

        Public Event Pedidos_LineasRowChanged As Pedidos_LineasRowChangeEventHandler

        Public Event Pedidos_LineasRowDeleting As Pedidos_LineasRowChangeEventHandler

        Public Event Pedidos_LineasRowDeleted As Pedidos_LineasRowChangeEventHandler

        ''' <summary>
        ''' Attaches a row from NewPedidos_LineasRow; a row already in a table makes Rows.Add throw
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddPedidos_LineasRow(ByVal row As Pedidos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and attaches a line from 26 values. Every parameter is a value type or a String,
        ''' so Fecha_Lote, Fecha_Caducidad and the numeric columns always receive concrete values
        ''' this way. A line without a lot date must be built with NewPedidos_LineasRow and
        ''' SetFecha_LoteNull instead.
        ''' </summary>
        Public Overloads Function AddPedidos_LineasRow( _
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Uds As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Uds_Regaladas As Decimal,  _
                    ByVal Cod_IVA As Decimal,  _
                    ByVal Por_IVA As Decimal,  _
                    ByVal Por_RE As Decimal,  _
                    ByVal Uds_Servidas As Decimal,  _
                    ByVal Uds_Pendientes As Decimal,  _
                    ByVal Uds_Servidas_Regalo As Decimal,  _
                    ByVal Uds_Pendientes_Regalo As Decimal,  _
                    ByVal Importe_Servido As Decimal,  _
                    ByVal Importe_Pendiente As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Lote As Date,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Observaciones As String) As Pedidos_LineasRow
            ' Detached typed row holding the columns' defaults; it stays out of Rows until the Add
            ' below.
            Dim rowPedidos_LineasRow As Pedidos_LineasRow = CType(Me.NewRow,Pedidos_LineasRow)
            ' Array order equals InitClass order: Serie_Pedido 0, Descripcion_Articulo 4, Uds 5,
            ' Precio 7, Dto 8, Total 9, Importe_Pendiente 19, Lote 21, Fecha_Caducidad 23,
            ' Articulo_TyC 24, Observaciones 25. Sixteen of the entries are Decimal, so moving one
            ' among them raises no error, only a value in the wrong column.
            Dim columnValuesArray() As Object = New Object() {Serie_Pedido, Cod_Pedido, Linea, Cod_Articulo, Descripcion_Articulo, Uds, Coeficiente, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA, Por_RE, Uds_Servidas, Uds_Pendientes, Uds_Servidas_Regalo, Uds_Pendientes_Regalo, Importe_Servido, Importe_Pendiente, Indice_Coeficiente, Lote, Fecha_Lote, Fecha_Caducidad, Articulo_TyC, Observaciones}
            ' Values are converted to the column types. An array longer than 26 elements, or a
            ' value that cannot be converted, throws before the row is attached.
            rowPedidos_LineasRow.ItemArray = columnValuesArray
            ' Raises Pedidos_LineasRowChanging and Pedidos_LineasRowChanged with DataRowAction.Add
            ' once all values are in place.
            Me.Rows.Add(rowPedidos_LineasRow)
            ' The returned row is in Added state, so an adapter update would insert it.
            Return rowPedidos_LineasRow
        End Function

        ''' <summary>
        ''' Schema-only copy of this type; InitVars then rebinds the 26 fields on the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Pedidos_LineasDataTable = CType(MyBase.Clone,Pedidos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Pedidos_LineasDataTable()
        End Function

        ''' <summary>
        ''' Binds each field by exact column name; a name that is not found leaves its field
        ''' Nothing, and reading through it then throws ArgumentNullException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie_Pedido = MyBase.Columns("Serie_Pedido")
            Me.columnCod_Pedido = MyBase.Columns("Cod_Pedido")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion_Articulo = MyBase.Columns("Descripcion_Articulo")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnCoeficiente = MyBase.Columns("Coeficiente")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnUds_Regaladas = MyBase.Columns("Uds_Regaladas")
            Me.columnCod_IVA = MyBase.Columns("Cod_IVA")
            Me.columnPor_IVA = MyBase.Columns("Por_IVA")
            Me.columnPor_RE = MyBase.Columns("Por_RE")
            Me.columnUds_Servidas = MyBase.Columns("Uds_Servidas")
            Me.columnUds_Pendientes = MyBase.Columns("Uds_Pendientes")
            Me.columnUds_Servidas_Regalo = MyBase.Columns("Uds_Servidas_Regalo")
            Me.columnUds_Pendientes_Regalo = MyBase.Columns("Uds_Pendientes_Regalo")
            Me.columnImporte_Servido = MyBase.Columns("Importe_Servido")
            Me.columnImporte_Pendiente = MyBase.Columns("Importe_Pendiente")
            Me.columnIndice_Coeficiente = MyBase.Columns("Indice_Coeficiente")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnFecha_Lote = MyBase.Columns("Fecha_Lote")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        ''' <summary>
        ''' Builds the 26 columns in ordinal order. Serie_Pedido, Descripcion_Articulo, Lote and
        ''' Observaciones are String, Fecha_Lote and Fecha_Caducidad are Date, Articulo_TyC is
        ''' Boolean, and the other nineteen are Decimal. The Add overload and ItemArray depend on
        ''' this order.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie_Pedido = New Global.System.Data.DataColumn("Serie_Pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Pedido)
            Me.columnCod_Pedido = New Global.System.Data.DataColumn("Cod_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            ' Descripcion_Articulo is stored on the line itself as a String, so each line keeps
            ' its own copy of the description.
            Me.columnDescripcion_Articulo = New Global.System.Data.DataColumn("Descripcion_Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Articulo)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnCoeficiente = New Global.System.Data.DataColumn("Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeficiente)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnUds_Regaladas = New Global.System.Data.DataColumn("Uds_Regaladas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Regaladas)
            Me.columnCod_IVA = New Global.System.Data.DataColumn("Cod_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA)
            Me.columnPor_IVA = New Global.System.Data.DataColumn("Por_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA)
            Me.columnPor_RE = New Global.System.Data.DataColumn("Por_RE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE)
            Me.columnUds_Servidas = New Global.System.Data.DataColumn("Uds_Servidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Servidas)
            Me.columnUds_Pendientes = New Global.System.Data.DataColumn("Uds_Pendientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Pendientes)
            Me.columnUds_Servidas_Regalo = New Global.System.Data.DataColumn("Uds_Servidas_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Servidas_Regalo)
            Me.columnUds_Pendientes_Regalo = New Global.System.Data.DataColumn("Uds_Pendientes_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Pendientes_Regalo)
            Me.columnImporte_Servido = New Global.System.Data.DataColumn("Importe_Servido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Servido)
            Me.columnImporte_Pendiente = New Global.System.Data.DataColumn("Importe_Pendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pendiente)
            Me.columnIndice_Coeficiente = New Global.System.Data.DataColumn("Indice_Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice_Coeficiente)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            ' Date columns hold System.DateTime values; DBNull is the only way to leave a date
            ' empty.
            Me.columnFecha_Lote = New Global.System.Data.DataColumn("Fecha_Lote", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Lote)
            Me.columnFecha_Caducidad = New Global.System.Data.DataColumn("Fecha_Caducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Caducidad)
            ' Articulo_TyC is the table's only Boolean column.
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
        End Sub

        ''' <summary>
        ''' Returns a detached typed line for callers that need to set null cells before adding it.
        ''' </summary>
        Public Function NewPedidos_LineasRow() As Pedidos_LineasRow
            Return CType(Me.NewRow,Pedidos_LineasRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a Pedidos_LineasRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Pedidos_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the typed row type for arrays such as the result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Pedidos_LineasRow)
        End Function

        ''' <summary>
        ''' Untyped handlers run first, then Pedidos_LineasRowChanged with a new argument object.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Pedidos_LineasRowChanged(Me, New Pedidos_LineasRowChangeEvent(CType(e.Row,Pedidos_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception thrown by a Pedidos_LineasRowChanging handler propagates out of the
        ''' operation that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Pedidos_LineasRowChanging(Me, New Pedidos_LineasRowChangeEvent(CType(e.Row,Pedidos_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after Delete, when only the Original version of the row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Pedidos_LineasRowDeleted(Me, New Pedidos_LineasRowChangeEvent(CType(e.Row,Pedidos_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before Delete takes effect, while current values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Pedidos_LineasRowDeleting(Me, New Pedidos_LineasRowChangeEvent(CType(e.Row,Pedidos_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out of Rows immediately, with no Deleted state left for an adapter to turn
        ''' into a database delete.
        ''' </summary>
        Public Sub RemovePedidos_LineasRow(ByVal row As Pedidos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Pedidos_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owning table, cached once for all 26 properties.
        ''' </summary>
        Private tablePedidos_Lineas As Pedidos_LineasDataTable

        ''' <summary>
        ''' Reached through NewRowFromBuilder, so Me.Table is always a Pedidos_LineasDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidos_Lineas = CType(Me.Table,Pedidos_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Same guarded pattern as the sub-line row: DBNull turns into StrongTypingException naming
        ''' 'Serie_Pedido' and 'Pedidos_Lineas', with the original InvalidCastException as
        ''' InnerException.
        ''' </summary>
        Public Property Serie_Pedido() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Serie_PedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Pedido' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Serie_PedidoColumn) = value
            End Set
        End Property

        Public Property Cod_Pedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Cod_PedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Pedido' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Cod_PedidoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion_Articulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Descripcion_ArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Articulo' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Descripcion_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds is read as Decimal; a null cell throws StrongTypingException, so check IsUdsNull
        ''' first.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.UdsColumn) = value
            End Set
        End Property

        Public Property Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeficiente' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio is stored as given; nothing in this row recalculates Total when it changes.
        ''' </summary>
        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.DtoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored line total; assigning Uds, Precio or Dto does not update it.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Free units are kept apart from Uds and have their own served and pending columns,
        ''' Uds_Servidas_Regalo and Uds_Pendientes_Regalo.
        ''' </summary>
        Public Property Uds_Regaladas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Uds_RegaladasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Regaladas' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Uds_RegaladasColumn) = value
            End Set
        End Property

        Public Property Cod_IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Cod_IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_IVA' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Cod_IVAColumn) = value
            End Set
        End Property

        Public Property Por_IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Por_IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_IVA' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Por_IVAColumn) = value
            End Set
        End Property

        Public Property Por_RE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Por_REColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_RE' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Por_REColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Served units are a plain stored value; writing them leaves Uds_Pendientes unchanged.
        ''' </summary>
        Public Property Uds_Servidas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Uds_ServidasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Servidas' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Uds_ServidasColumn) = value
            End Set
        End Property

        Public Property Uds_Pendientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Uds_PendientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Pendientes' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Uds_PendientesColumn) = value
            End Set
        End Property

        Public Property Uds_Servidas_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Uds_Servidas_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Servidas_Regalo' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Uds_Servidas_RegaloColumn) = value
            End Set
        End Property

        Public Property Uds_Pendientes_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Uds_Pendientes_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Pendientes_Regalo' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Uds_Pendientes_RegaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe_Servido and Importe_Pendiente are stored amounts, not derived from the unit
        ''' counts.
        ''' </summary>
        Public Property Importe_Servido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Importe_ServidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Servido' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Importe_ServidoColumn) = value
            End Set
        End Property

        Public Property Importe_Pendiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Importe_PendienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pendiente' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Importe_PendienteColumn) = value
            End Set
        End Property

        Public Property Indice_Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Indice_CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice_Coeficiente' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Indice_CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lote is a String; a null lot throws StrongTypingException on read rather than returning
        ''' an empty String.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A null lot date throws StrongTypingException on read; callers test IsFecha_LoteNull to
        ''' handle lines without a lot.
        ''' </summary>
        Public Property Fecha_Lote() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Fecha_LoteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Lote' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Fecha_LoteColumn) = value
            End Set
        End Property

        Public Property Fecha_Caducidad() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Fecha_CaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Caducidad' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Fecha_CaducidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A null cell throws StrongTypingException here, so DBNull is never silently read as
        ''' False.
        ''' </summary>
        Public Property Articulo_TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.Articulo_TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_TyC' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Observaciones is the last column, ordinal 25, and is read like the other String columns.
        ''' </summary>
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tablePedidos_Lineas.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Pedidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePedidos_Lineas.ObservacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull test on the current version, used before reading Serie_Pedido.
        ''' </summary>
        Public Function IsSerie_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Serie_PedidoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value and raises the change events, as any setter does.
        ''' </summary>
        Public Sub SetSerie_PedidoNull()
            Me(Me.tablePedidos_Lineas.Serie_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_PedidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Cod_PedidoColumn)
        End Function

        Public Sub SetCod_PedidoNull()
            Me(Me.tablePedidos_Lineas.Cod_PedidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePedidos_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tablePedidos_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Descripcion_ArticuloColumn)
        End Function

        Public Sub SetDescripcion_ArticuloNull()
            Me(Me.tablePedidos_Lineas.Descripcion_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tablePedidos_Lineas.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.CoeficienteColumn)
        End Function

        Public Sub SetCoeficienteNull()
            Me(Me.tablePedidos_Lineas.CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tablePedidos_Lineas.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.DtoColumn)
        End Function

        Public Sub SetDtoNull()
            Me(Me.tablePedidos_Lineas.DtoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Total; a null total throws on read.
        ''' </summary>
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tablePedidos_Lineas.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_RegaladasNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Uds_RegaladasColumn)
        End Function

        Public Sub SetUds_RegaladasNull()
            Me(Me.tablePedidos_Lineas.Uds_RegaladasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_IVANull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Cod_IVAColumn)
        End Function

        Public Sub SetCod_IVANull()
            Me(Me.tablePedidos_Lineas.Cod_IVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPor_IVANull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Por_IVAColumn)
        End Function

        Public Sub SetPor_IVANull()
            Me(Me.tablePedidos_Lineas.Por_IVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPor_RENull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Por_REColumn)
        End Function

        Public Sub SetPor_RENull()
            Me(Me.tablePedidos_Lineas.Por_REColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_ServidasNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Uds_ServidasColumn)
        End Function

        Public Sub SetUds_ServidasNull()
            Me(Me.tablePedidos_Lineas.Uds_ServidasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_PendientesNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Uds_PendientesColumn)
        End Function

        Public Sub SetUds_PendientesNull()
            Me(Me.tablePedidos_Lineas.Uds_PendientesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_Servidas_RegaloNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Uds_Servidas_RegaloColumn)
        End Function

        Public Sub SetUds_Servidas_RegaloNull()
            Me(Me.tablePedidos_Lineas.Uds_Servidas_RegaloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_Pendientes_RegaloNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Uds_Pendientes_RegaloColumn)
        End Function

        Public Sub SetUds_Pendientes_RegaloNull()
            Me(Me.tablePedidos_Lineas.Uds_Pendientes_RegaloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_ServidoNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Importe_ServidoColumn)
        End Function

        Public Sub SetImporte_ServidoNull()
            Me(Me.tablePedidos_Lineas.Importe_ServidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_PendienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Importe_PendienteColumn)
        End Function

        Public Sub SetImporte_PendienteNull()
            Me(Me.tablePedidos_Lineas.Importe_PendienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndice_CoeficienteNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Indice_CoeficienteColumn)
        End Function

        Public Sub SetIndice_CoeficienteNull()
            Me(Me.tablePedidos_Lineas.Indice_CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks whether the line has no lot stored.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tablePedidos_Lineas.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_LoteNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Fecha_LoteColumn)
        End Function

        ''' <summary>
        ''' Clears the lot date. The 26-value Add overload cannot do this, because its Fecha_Lote
        ''' parameter is a Date.
        ''' </summary>
        Public Sub SetFecha_LoteNull()
            Me(Me.tablePedidos_Lineas.Fecha_LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_CaducidadNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Fecha_CaducidadColumn)
        End Function

        Public Sub SetFecha_CaducidadNull()
            Me(Me.tablePedidos_Lineas.Fecha_CaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests Articulo_TyC for DBNull before the Boolean read.
        ''' </summary>
        Public Function IsArticulo_TyCNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.Articulo_TyCColumn)
        End Function

        Public Sub SetArticulo_TyCNull()
            Me(Me.tablePedidos_Lineas.Articulo_TyCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tablePedidos_Lineas.ObservacionesColumn)
        End Function

        Public Sub SetObservacionesNull()
            Me(Me.tablePedidos_Lineas.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Immutable event arguments for line notifications, carrying the typed row and its
    ''' DataRowAction.
    ''' </summary>
    Public Class Pedidos_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Pedidos_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Pedidos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Pedidos_LineasRow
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

    Partial Public Class PedidoCompraAlternativosImpresionDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidoCompraAlternativosImpresionRow)

        ''' <summary>
        ''' Creates the PedidoCompraAlternativosImpresion table and runs InitClass between BeginInit
        ''' and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The name through which the DataSet and any mappings find this table.
            Me.TableName = "PedidoCompraAlternativosImpresion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies a source table's settings. The source must belong to a DataSet, and
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from that DataSet.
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
        ''' Rows.Count, including rows in Deleted state.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to PedidoCompraAlternativosImpresionRow; an out-of-range index
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidoCompraAlternativosImpresionRow
            Get
                Return CType(Me.Rows(index),PedidoCompraAlternativosImpresionRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised from the OnRow overrides below, after the base events.
        ''' </summary>
        Public Event PedidoCompraAlternativosImpresionRowChanging As PedidoCompraAlternativosImpresionRowChangeEventHandler

        Public Event PedidoCompraAlternativosImpresionRowChanged As PedidoCompraAlternativosImpresionRowChangeEventHandler

        Public Event PedidoCompraAlternativosImpresionRowDeleting As PedidoCompraAlternativosImpresionRowChangeEventHandler

        Public Event PedidoCompraAlternativosImpresionRowDeleted As PedidoCompraAlternativosImpresionRowChangeEventHandler

        ''' <summary>
        ''' Attaches a row built with NewPedidoCompraAlternativosImpresionRow; a row already in a
        ''' table makes Rows.Add throw ArgumentException.
        ''' </summary>
        Public Overloads Sub AddPedidoCompraAlternativosImpresionRow(ByVal row As PedidoCompraAlternativosImpresionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy of this type, with InitVars called on the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidoCompraAlternativosImpresionDataTable = CType(MyBase.Clone,PedidoCompraAlternativosImpresionDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets Clone and Copy keep the derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidoCompraAlternativosImpresionDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        ''' <summary>
        ''' Detached typed row; it is added to Rows only through
        ''' AddPedidoCompraAlternativosImpresionRow.
        ''' </summary>
        Public Function NewPedidoCompraAlternativosImpresionRow() As PedidoCompraAlternativosImpresionRow
            Return CType(Me.NewRow,PedidoCompraAlternativosImpresionRow)
        End Function

        ''' <summary>
        ''' Every row this table creates is a PedidoCompraAlternativosImpresionRow, which the casts
        ''' in Item and the events depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidoCompraAlternativosImpresionRow(builder)
        End Function

        ''' <summary>
        ''' Row type the base class uses for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidoCompraAlternativosImpresionRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidoCompraAlternativosImpresionRowChanged(Me, New PedidoCompraAlternativosImpresionRowChangeEvent(CType(e.Row,PedidoCompraAlternativosImpresionRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from a typed Changing handler stops the operation that fired it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidoCompraAlternativosImpresionRowChanging(Me, New PedidoCompraAlternativosImpresionRowChangeEvent(CType(e.Row,PedidoCompraAlternativosImpresionRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is already Deleted here, so only its Original version can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidoCompraAlternativosImpresionRowDeleted(Me, New PedidoCompraAlternativosImpresionRowChangeEvent(CType(e.Row,PedidoCompraAlternativosImpresionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row still has current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidoCompraAlternativosImpresionRowDeleting(Me, New PedidoCompraAlternativosImpresionRowChangeEvent(CType(e.Row,PedidoCompraAlternativosImpresionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately, leaving no Deleted state behind.
        ''' </summary>
        Public Sub RemovePedidoCompraAlternativosImpresionRow(ByVal row As PedidoCompraAlternativosImpresionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidoCompraAlternativosImpresionRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owning table cached by the constructor.
        ''' </summary>
        Private tablePedidoCompraAlternativosImpresion As PedidoCompraAlternativosImpresionDataTable

        ''' <summary>
        ''' Reached through NewRowFromBuilder, with a builder from this table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidoCompraAlternativosImpresion = CType(Me.Table,PedidoCompraAlternativosImpresionDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Immutable pair of row and DataRowAction for PedidoCompraAlternativosImpresion notifications.
    ''' </summary>
    Public Class PedidoCompraAlternativosImpresionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidoCompraAlternativosImpresionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PedidoCompraAlternativosImpresionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidoCompraAlternativosImpresionRow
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

    Partial Public Class PedidosCSublineasTyCImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosCSublineasTyCImpresionAuxRow)

        ''' <summary>
        ''' Creates the PedidosCSublineasTyCImpresionAux table, running InitClass between BeginInit
        ''' and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Name used by the DataSet and any mappings to find this table.
            Me.TableName = "PedidosCSublineasTyCImpresionAux"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from a source table that belongs to a DataSet; CaseSensitive, Locale and
        ''' Namespace are copied only where they differ from the DataSet.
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
        ''' Rows.Count, including rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access; the cast relies on NewRowFromBuilder, and an out-of-range index
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosCSublineasTyCImpresionAuxRow
            Get
                Return CType(Me.Rows(index),PedidosCSublineasTyCImpresionAuxRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised from the OnRow overrides below, each after the base DataTable event.
        ''' </summary>
        Public Event PedidosCSublineasTyCImpresionAuxRowChanging As PedidosCSublineasTyCImpresionAuxRowChangeEventHandler

        Public Event PedidosCSublineasTyCImpresionAuxRowChanged As PedidosCSublineasTyCImpresionAuxRowChangeEventHandler

        Public Event PedidosCSublineasTyCImpresionAuxRowDeleting As PedidosCSublineasTyCImpresionAuxRowChangeEventHandler

        Public Event PedidosCSublineasTyCImpresionAuxRowDeleted As PedidosCSublineasTyCImpresionAuxRowChangeEventHandler

        ''' <summary>
        ''' Attaches a detached row from NewPedidosCSublineasTyCImpresionAuxRow; ArgumentException
        ''' if it already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddPedidosCSublineasTyCImpresionAuxRow(ByVal row As PedidosCSublineasTyCImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Schema-only copy of this type, with InitVars run on the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidosCSublineasTyCImpresionAuxDataTable = CType(MyBase.Clone,PedidosCSublineasTyCImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets Clone and Copy return this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidosCSublineasTyCImpresionAuxDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        ''' <summary>
        ''' Detached typed row, absent from Rows until it is added.
        ''' </summary>
        Public Function NewPedidosCSublineasTyCImpresionAuxRow() As PedidosCSublineasTyCImpresionAuxRow
            Return CType(Me.NewRow,PedidosCSublineasTyCImpresionAuxRow)
        End Function

        ''' <summary>
        ''' Makes every created row a PedidosCSublineasTyCImpresionAuxRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidosCSublineasTyCImpresionAuxRow(builder)
        End Function

        ''' <summary>
        ''' Row type for typed arrays built by the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidosCSublineasTyCImpresionAuxRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then PedidosCSublineasTyCImpresionAuxRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PedidosCSublineasTyCImpresionAuxRowChanged(Me, New PedidosCSublineasTyCImpresionAuxRowChangeEvent(CType(e.Row,PedidosCSublineasTyCImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' A throwing handler of the typed Changing event aborts the operation that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PedidosCSublineasTyCImpresionAuxRowChanging(Me, New PedidosCSublineasTyCImpresionAuxRowChangeEvent(CType(e.Row,PedidosCSublineasTyCImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once the row is in Deleted state.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PedidosCSublineasTyCImpresionAuxRowDeleted(Me, New PedidosCSublineasTyCImpresionAuxRowChangeEvent(CType(e.Row,PedidosCSublineasTyCImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's current values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PedidosCSublineasTyCImpresionAuxRowDeleting(Me, New PedidosCSublineasTyCImpresionAuxRowChangeEvent(CType(e.Row,PedidosCSublineasTyCImpresionAuxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemovePedidosCSublineasTyCImpresionAuxRow(ByVal row As PedidosCSublineasTyCImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PedidosCSublineasTyCImpresionAuxRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owning table, cached once by the constructor.
        ''' </summary>
        Private tablePedidosCSublineasTyCImpresionAux As PedidosCSublineasTyCImpresionAuxDataTable

        ''' <summary>
        ''' Reached through NewRowFromBuilder, with a builder from this table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePedidosCSublineasTyCImpresionAux = CType(Me.Table,PedidosCSublineasTyCImpresionAuxDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Immutable event arguments pairing a PedidosCSublineasTyCImpresionAuxRow with its
    ''' DataRowAction.
    ''' </summary>
    Public Class PedidosCSublineasTyCImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PedidosCSublineasTyCImpresionAuxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PedidosCSublineasTyCImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PedidosCSublineasTyCImpresionAuxRow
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
