Option Strict Off
Option Explicit On

'Members of the typed DataSet DsAlbaranesC that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsAlbaranesC
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached lines table. InitClass sets it when the set is built, and InitVars points it at the
    ''' set's table again after a clone. The AlbaranesC_Lineas property returns it unchanged.
    ''' </summary>
    Private tableAlbaranesC_Lineas As AlbaranesC_LineasDataTable
    ''' <summary>
    ''' Cached header table. It is the parent side of the relation that InitClass builds, so it must
    ''' exist before that relation is created.
    ''' </summary>
    Private tableAlbaranesC_Cabecera As AlbaranesC_CabeceraDataTable
    ''' <summary>
    ''' Cached sublines table. InitClass adds no relation for it, so nothing in the set links its
    ''' rows to a line or header row.
    ''' </summary>
    Private tableAlbaranesC_Sublineas As AlbaranesC_SublineasDataTable

    ''' <summary>
    ''' Relation from header to lines. InitVars looks it up again by the name
    ''' "FK_AlbaranesC_Lineas_AlbaranesC_Cabecera", so that string and the name given in InitClass
    ''' must stay equal.
    ''' </summary>
    Private relationFK_AlbaranesC_Lineas_AlbaranesC_Cabecera As Global.System.Data.DataRelation
    ''' <summary>
    ''' Cached TyC sublines table. Like the sublines table, it is part of no relation.
    ''' </summary>
    Private tableAlbaranesC_Sublineas_TyC As AlbaranesC_Sublineas_TyCDataTable

    ''' <summary>
    ''' Builds an empty set holding all four tables and the relation. BeginInit and EndInit bracket
    ''' InitClass, so the schema is set up as one initialization step instead of one change at a
    ''' time.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable false hides this from the property grid, while Content serialization lets the
    ''' designer write out the table's contents. It returns the cached field, so it is Nothing only
    ''' if the table was never created or InitVars could not find it by name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesC_Lineas() As AlbaranesC_LineasDataTable
        Get
            Return Me.tableAlbaranesC_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Header table. Its Serie_Albaran and Codigo columns form the parent key of the relation to
    ''' the lines table, in that order.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesC_Cabecera() As AlbaranesC_CabeceraDataTable
        Get
            Return Me.tableAlbaranesC_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Sublines table. Reading a DBNull column through its row class raises StrongTypingException,
    ''' not InvalidCastException.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesC_Sublineas() As AlbaranesC_SublineasDataTable
        Get
            Return Me.tableAlbaranesC_Sublineas
        End Get
    End Property

    ''' <summary>
    ''' TyC sublines table. It stands alone like the sublines table, and its row getters wrap DBNull
    ''' reads the same way.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesC_Sublineas_TyC() As AlbaranesC_Sublineas_TyCDataTable
        Get
            Return Me.tableAlbaranesC_Sublineas_TyC
        End Get
    End Property

    ''' <summary>
    ''' Returns a copy of the schema with no rows. InitVars then reads the typed fields again from
    ''' the clone's own Tables and Relations by name, so the accessors on the clone return its
    ''' tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsAlbaranesC = CType(MyBase.Clone,DsAlbaranesC)
        cln.InitVars
        ' Gives the clone this set's mode, so a caller that changed it from IncludeSchema gets the
        ' same mode on the copy.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Short form that binds the table fields again and also each table's column fields. Clone uses
    ''' this form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Binds the cached fields again from Tables and Relations, by name. With initTable True, each
    ''' table that is found also binds its own column fields; with False, only the table references
    ''' change. If a table is missing, its field stays Nothing and its InitVars call is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType throws InvalidCastException if a table with this name exists but is not an
        ' AlbaranesC_LineasDataTable, so all four tables must have the typed classes.
        Me.tableAlbaranesC_Lineas = CType(MyBase.Tables("AlbaranesC_Lineas"),AlbaranesC_LineasDataTable)
        If (initTable = true) Then
            ' Tables returns Nothing for a name it does not hold, and calling InitVars on Nothing
            ' would throw. This check avoids that.
            If (Not (Me.tableAlbaranesC_Lineas) Is Nothing) Then
                Me.tableAlbaranesC_Lineas.InitVars
            End If
        End If
        Me.tableAlbaranesC_Cabecera = CType(MyBase.Tables("AlbaranesC_Cabecera"),AlbaranesC_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlbaranesC_Cabecera) Is Nothing) Then
                Me.tableAlbaranesC_Cabecera.InitVars
            End If
        End If
        Me.tableAlbaranesC_Sublineas = CType(MyBase.Tables("AlbaranesC_Sublineas"),AlbaranesC_SublineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlbaranesC_Sublineas) Is Nothing) Then
                Me.tableAlbaranesC_Sublineas.InitVars
            End If
        End If
        ' Same lookup for the TyC table. The name string must equal the TableName set in that
        ' table's parameterless constructor, or the field ends up Nothing.
        Me.tableAlbaranesC_Sublineas_TyC = CType(MyBase.Tables("AlbaranesC_Sublineas_TyC"),AlbaranesC_Sublineas_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlbaranesC_Sublineas_TyC) Is Nothing) Then
                Me.tableAlbaranesC_Sublineas_TyC.InitVars
            End If
        End If
        ' If no relation has this name, Relations returns Nothing and the field becomes Nothing
        ' without an error. The relation is not created again here.
        Me.relationFK_AlbaranesC_Lineas_AlbaranesC_Cabecera = Me.Relations("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera")
    End Sub

    ''' <summary>
    ''' Runs once, from the constructor. It sets the set's identity and XML settings, creates the
    ''' four tables in a fixed order, and builds the relation last, because that needs the header
    ''' and lines tables to exist.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName and Namespace become the root element name and the XML namespace when the
        ' set is written as XML.
        Me.DataSetName = "DsAlbaranesC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsAlbaranesC.xsd"
        ' Constraints held by the tables are checked on every change. The relation below is
        ' created without constraints, so it adds nothing to check.
        Me.EnforceConstraints = true
        ' The schema is written along with the data when the set is serialized, so a deserialized
        ' copy rebuilds the same tables and columns.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's parameterless constructor runs its own InitClass, so its columns exist
        ' before the table is added to the set.
        Me.tableAlbaranesC_Lineas = New AlbaranesC_LineasDataTable()
        MyBase.Tables.Add(Me.tableAlbaranesC_Lineas)
        Me.tableAlbaranesC_Cabecera = New AlbaranesC_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableAlbaranesC_Cabecera)
        Me.tableAlbaranesC_Sublineas = New AlbaranesC_SublineasDataTable()
        MyBase.Tables.Add(Me.tableAlbaranesC_Sublineas)
        Me.tableAlbaranesC_Sublineas_TyC = New AlbaranesC_Sublineas_TyCDataTable()
        MyBase.Tables.Add(Me.tableAlbaranesC_Sublineas_TyC)
        ' Parent columns are the header's Serie_Albaran and Codigo; child columns are the same
        ' pair in the lines table, matched by position. For example, a header with "A" and 15
        ' relates to every line holding "A" and 15. The paired columns must share a data type or
        ' this constructor throws. The last argument, False, creates no UniqueConstraint or
        ' ForeignKeyConstraint, so the relation itself rejects neither lines without a header nor
        ' duplicate header keys.
        Me.relationFK_AlbaranesC_Lineas_AlbaranesC_Cabecera = New Global.System.Data.DataRelation("FK_AlbaranesC_Lineas_AlbaranesC_Cabecera", New Global.System.Data.DataColumn() {Me.tableAlbaranesC_Cabecera.Serie_AlbaranColumn, Me.tableAlbaranesC_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableAlbaranesC_Lineas.Serie_AlbaranColumn, Me.tableAlbaranesC_Lineas.CodigoColumn}, false)
        ' Registering the relation lets GetChildRows and GetParentRow use it. Add throws if either
        ' table is not in this set.
        Me.Relations.Add(Me.relationFK_AlbaranesC_Lineas_AlbaranesC_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler shape for the lines table's typed events. Handlers get the typed row and the
    ''' DataRowAction through AlbaranesC_LineasRowChangeEvent instead of the untyped
    ''' DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub AlbaranesC_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesC_LineasRowChangeEvent)

    ''' <summary>
    ''' Handler shape for the header table's typed events, whose arguments carry an
    ''' AlbaranesC_CabeceraRow.
    ''' </summary>
    Public Delegate Sub AlbaranesC_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesC_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Handler shape for the four typed events of the sublines table, which its OnRow overrides
    ''' raise.
    ''' </summary>
    Public Delegate Sub AlbaranesC_SublineasRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesC_SublineasRowChangeEvent)

    ''' <summary>
    ''' Handler shape for the four typed events of the TyC table, which are raised the same way as
    ''' the sublines ones.
    ''' </summary>
    Public Delegate Sub AlbaranesC_Sublineas_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesC_Sublineas_TyCRowChangeEvent)

    Partial Public Class AlbaranesC_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesC_LineasRow)

        ''' <summary>
        ''' Used for new sets. It names the table before building its columns inside BeginInit and
        ''' EndInit. The name must stay "AlbaranesC_Lineas", because DsAlbaranesC.InitVars finds the
        ''' table by that string.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "AlbaranesC_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Makes a typed table that takes over table-level settings from an existing table, without
        ''' its columns or rows. Locale, CaseSensitive and Namespace are copied only when they
        ''' differ from the source table's own DataSet, so inherited values stay inherited. The
        ''' source must belong to a DataSet, since table.DataSet is dereferenced.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name through ToString. A table on "es-ES" in a set on
            ' "en-US" keeps "es-ES" here; when the names are equal, nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' First child key column of the relation built in DsAlbaranesC.InitClass. Like the other
        ''' column accessors, it returns the reference cached by InitClass or InitVars instead of
        ''' looking the column up by name.
        ''' </summary>
        Public ReadOnly Property Serie_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Albaran
            End Get
        End Property

        ''' <summary>
        ''' Second child key column of the header relation. It is paired by position with the
        ''' header's CodigoColumn, so both columns need the same data type.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' Not part of the header relation, so changing a Linea value never changes which header a
        ''' line belongs to.
        ''' </summary>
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

        Public ReadOnly Property Lin_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLin_Pedido
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        Public ReadOnly Property Cod_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Almacen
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

        Public ReadOnly Property Articulo_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Uds_Trasp_OrigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Trasp_Orig
            End Get
        End Property

        Public ReadOnly Property Uds_Regalo_Trasp_OrigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Regalo_Trasp_Orig
            End Get
        End Property

        Public ReadOnly Property Uds_Lote_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Lote_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property PVerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVerde
            End Get
        End Property

        Public ReadOnly Property PosicionVisualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicionVisual
            End Get
        End Property

        Public ReadOnly Property Articulo_NSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_NSerie
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        Public ReadOnly Property Temporada_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada_Articulo
            End Get
        End Property

        Public ReadOnly Property Temporada_ActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada_Actual
            End Get
        End Property

        Public ReadOnly Property PrecioCosteActualizarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteActualizar
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count. Browsable false keeps it out of designer property lists.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer, so lines(0) returns the first row already cast. The cast throws
        ''' InvalidCastException for a row that is not an AlbaranesC_LineasRow. An index outside 0
        ''' to Count - 1 throws IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesC_LineasRow
            Get
                Return CType(Me.Rows(index),AlbaranesC_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed event whose handlers receive the sender table and an
        ''' AlbaranesC_LineasRowChangeEvent with the row and its action.
        ''' </summary>
        Public Event AlbaranesC_LineasRowChanging As AlbaranesC_LineasRowChangeEventHandler
    End Class

    Partial Public Class AlbaranesC_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table of this row, cached once in the constructor so each property reaches its
        ''' column objects without a lookup by name.
        ''' </summary>
        Private tableAlbaranesC_Lineas As AlbaranesC_LineasDataTable

        ''' <summary>
        ''' Friend, so only code in this assembly calls it, through the table's row builder. The
        ''' cast throws InvalidCastException if the builder's table is not an
        ''' AlbaranesC_LineasDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranesC_Lineas = CType(Me.Table,AlbaranesC_LineasDataTable)
        End Sub

        ''' <summary>
        ''' These getters have no Try/Catch. Reading a column that holds DBNull throws
        ''' InvalidCastException straight from CType, so check IsNull on the column first when a
        ''' value may be missing.
        ''' </summary>
        Public Property Serie_Albaran() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Serie_AlbaranColumn),String)
            End Get
            Set
                ' Outside BeginEdit, setting a value through the row indexer raises the table's
                ' RowChanging and RowChanged events with action Change. Inside an edit, those
                ' events wait for EndEdit.
                Me(Me.tableAlbaranesC_Lineas.Serie_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Together with Serie_Albaran, this is the child key of the header relation. Changing
        ''' Codigo from 15 to 16 makes GetParentRow return header ("A", 16) instead of ("A", 15), or
        ''' Nothing if no such header exists.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull Linea throws InvalidCastException on read; unlike the sublines rows, there is
        ''' no StrongTypingException wrapper.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Cod_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion_Articulo() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Descripcion_ArticuloColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Descripcion_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read with no default. A row loaded with a null Uds throws here rather than
        ''' returning 0.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.UdsColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.UdsColumn) = value
            End Set
        End Property

        Public Property Coeficiente() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.CoeficienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.CoeficienteColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.DtoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.DtoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Only reads and writes the stored column value; this getter computes nothing from Uds,
        ''' Precio or Dto.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.TotalColumn) = value
            End Set
        End Property

        Public Property Uds_Regaladas() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Uds_RegaladasColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Uds_RegaladasColumn) = value
            End Set
        End Property

        Public Property Cod_IVA() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Cod_IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Cod_IVAColumn) = value
            End Set
        End Property

        Public Property Por_IVA() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Por_IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Por_IVAColumn) = value
            End Set
        End Property

        Public Property Por_RE() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Por_REColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Por_REColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Serie_Pedido is a plain String column. DBNull throws InvalidCastException instead of
        ''' reading as Nothing or an empty string.
        ''' </summary>
        Public Property Serie_Pedido() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Serie_PedidoColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Serie_PedidoColumn) = value
            End Set
        End Property

        Public Property Cod_Pedido() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Cod_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Cod_PedidoColumn) = value
            End Set
        End Property

        Public Property Lin_Pedido() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Lin_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Lin_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so a DBNull Fecha cannot be returned and CType throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.FechaColumn) = value
            End Set
        End Property

        Public Property Cod_Proveedor() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Cod_ProveedorColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Cod_ProveedorColumn) = value
            End Set
        End Property

        Public Property Cod_Almacen() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Cod_AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Cod_AlmacenColumn) = value
            End Set
        End Property

        Public Property Indice_Coeficiente() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Indice_CoeficienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Indice_CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A row whose Lote is null throws on read here, as all getters in this class do.
        ''' </summary>
        Public Property Lote() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.LoteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Both Fecha_Lote and Fecha_Caducidad throw on DBNull, so guard with IsNull before reading
        ''' them on lines that may have no lot.
        ''' </summary>
        Public Property Fecha_Lote() As Date
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Fecha_LoteColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Fecha_LoteColumn) = value
            End Set
        End Property

        Public Property Fecha_Caducidad() As Date
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Fecha_CaducidadColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Fecha_CaducidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter. DBNull throws InvalidCastException instead of reading as False.
        ''' </summary>
        Public Property Articulo_Trazabilidad() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Articulo_TrazabilidadColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Articulo_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Uds_Trasp_Orig() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Uds_Trasp_OrigColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Uds_Trasp_OrigColumn) = value
            End Set
        End Property

        Public Property Uds_Regalo_Trasp_Orig() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Uds_Regalo_Trasp_OrigColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Uds_Regalo_Trasp_OrigColumn) = value
            End Set
        End Property

        Public Property Uds_Lote_Trazabilidad() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Uds_Lote_TrazabilidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Uds_Lote_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property PVerde() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.PVerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.PVerdeColumn) = value
            End Set
        End Property

        Public Property PosicionVisual() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.PosicionVisualColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.PosicionVisualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as Articulo_Trazabilidad: a missing value throws and is never treated as
        ''' False.
        ''' </summary>
        Public Property Articulo_NSerie() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Articulo_NSerieColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Articulo_NSerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull Observaciones throws; it does not come back as an empty string.
        ''' </summary>
        Public Property Observaciones() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.ObservacionesColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.ObservacionesColumn) = value
            End Set
        End Property

        Public Property Articulo_TyC() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Articulo_TyCColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        Public Property Temporada_Articulo() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Temporada_ArticuloColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Temporada_ArticuloColumn) = value
            End Set
        End Property

        Public Property Temporada_Actual() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.Temporada_ActualColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.Temporada_ActualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This Boolean is separate from the header's PrecioCosteActualizar; the two are different
        ''' columns in different tables, and neither getter reads the other.
        ''' </summary>
        Public Property PrecioCosteActualizar() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Lineas.PrecioCosteActualizarColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Lineas.PrecioCosteActualizarColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed lines events: the row and its DataRowAction, both fixed at
    ''' construction and read-only afterwards.
    ''' </summary>
    Public Class AlbaranesC_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row reference as passed to the constructor; Row returns this same reference.
        ''' </summary>
        Private eventRow As AlbaranesC_LineasRow
        
        ''' <summary>
        ''' Action copied from the underlying DataRowChangeEventArgs when a table override builds
        ''' these arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values exactly as passed by whoever raises the event.
        ''' </summary>
        Public Sub New(ByVal row As AlbaranesC_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the reference given to the constructor, so handlers can read and change that
        ''' row's current values.
        ''' </summary>
        Public ReadOnly Property Row() As AlbaranesC_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers which change happened, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class AlbaranesC_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesC_CabeceraRow)
        ''' <summary>
        ''' Serie_Albaran and Codigo are the parent key columns of the relation to the lines table,
        ''' in that order.
        ''' </summary>
        Private columnSerie_Albaran As Global.System.Data.DataColumn
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnCod_Proveedor As Global.System.Data.DataColumn
        Private columnNom_Proveedor As Global.System.Data.DataColumn
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        Private columnFecha_Entrega As Global.System.Data.DataColumn
        Private columnCod_Alba_Proveedor As Global.System.Data.DataColumn
        Private columnCod_Almacen As Global.System.Data.DataColumn
        Private columnTipo_Albaran As Global.System.Data.DataColumn
        Private columnIVA_Exento As Global.System.Data.DataColumn
        ''' <summary>
        ''' From here, the columns repeat in five groups with suffixes _1 to _5, each with the same
        ''' six names: Cod_IVA, Por_IVA, Por_RE, Total_Base, Total_IVA and Total_RE.
        ''' </summary>
        Private columnCod_IVA_1 As Global.System.Data.DataColumn
        Private columnPor_IVA_1 As Global.System.Data.DataColumn
        Private columnPor_RE_1 As Global.System.Data.DataColumn
        Private columnTotal_Base_1 As Global.System.Data.DataColumn
        Private columnTotal_IVA_1 As Global.System.Data.DataColumn
        Private columnTotal_RE_1 As Global.System.Data.DataColumn
        Private columnCod_IVA_2 As Global.System.Data.DataColumn
        Private columnPor_IVA_2 As Global.System.Data.DataColumn
        Private columnPor_RE_2 As Global.System.Data.DataColumn
        Private columnTotal_Base_2 As Global.System.Data.DataColumn
        Private columnTotal_IVA_2 As Global.System.Data.DataColumn
        Private columnTotal_RE_2 As Global.System.Data.DataColumn
        Private columnCod_IVA_3 As Global.System.Data.DataColumn
        Private columnPor_IVA_3 As Global.System.Data.DataColumn
        Private columnPor_RE_3 As Global.System.Data.DataColumn
        Private columnTotal_Base_3 As Global.System.Data.DataColumn
        Private columnTotal_IVA_3 As Global.System.Data.DataColumn
        Private columnTotal_RE_3 As Global.System.Data.DataColumn
        Private columnCod_IVA_4 As Global.System.Data.DataColumn
        Private columnPor_IVA_4 As Global.System.Data.DataColumn
        Private columnPor_RE_4 As Global.System.Data.DataColumn
        Private columnTotal_Base_4 As Global.System.Data.DataColumn
        Private columnTotal_IVA_4 As Global.System.Data.DataColumn
        Private columnTotal_RE_4 As Global.System.Data.DataColumn
        Private columnCod_IVA_5 As Global.System.Data.DataColumn
        Private columnPor_IVA_5 As Global.System.Data.DataColumn
        Private columnPor_RE_5 As Global.System.Data.DataColumn
        Private columnTotal_Base_5 As Global.System.Data.DataColumn
        Private columnTotal_IVA_5 As Global.System.Data.DataColumn
        Private columnTotal_RE_5 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Totals without a suffix, held apart from the five numbered groups.
        ''' </summary>
        Private columnTotal_Base As Global.System.Data.DataColumn
        Private columnTotal_IVA As Global.System.Data.DataColumn
        Private columnTotal_RE As Global.System.Data.DataColumn
        Private columnTotal_Albaran As Global.System.Data.DataColumn
        ''' <summary>
        ''' Flag and date columns follow. The invoice fields Serie_Factura, Cod_Factura and
        ''' Fecha_Factura are separate columns, with no relation to any table in this set.
        ''' </summary>
        Private columnTraspasado As Global.System.Data.DataColumn
        Private columnSerie_Factura As Global.System.Data.DataColumn
        Private columnCod_Factura As Global.System.Data.DataColumn
        Private columnFecha_Factura As Global.System.Data.DataColumn
        Private columnCod_FRA_Proveedor As Global.System.Data.DataColumn
        Private columnFecha_FRA_Proveedor As Global.System.Data.DataColumn
        Private columnTrasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnFecha_Trasp_Comunic As Global.System.Data.DataColumn
        Private columnTiene_RE As Global.System.Data.DataColumn
        Private columnPrecioCosteActualizar As Global.System.Data.DataColumn

        ''' <summary>
        ''' Used for new sets. The name "AlbaranesC_Cabecera" must match the string
        ''' DsAlbaranesC.InitVars looks up; otherwise the header field and the relation lookup lose
        ''' this table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "AlbaranesC_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as in the lines table: Locale, CaseSensitive and Namespace only when
        ''' they differ from the source's DataSet, and Prefix and MinimumCapacity always. The source
        ''' must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared as strings, so equal cultures copy nothing and the table
            ' keeps inheriting from the set.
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
        ''' First parent key column of the relation. It is paired with the lines table's
        ''' Serie_AlbaranColumn.
        ''' </summary>
        Public ReadOnly Property Serie_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Albaran
            End Get
        End Property

        ''' <summary>
        ''' Second parent key column, paired with the lines table's CodigoColumn. The two columns
        ''' must share a data type for the relation to be built.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        Public ReadOnly Property Nom_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_Proveedor
            End Get
        End Property

        Public ReadOnly Property Fecha_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Albaran
            End Get
        End Property

        Public ReadOnly Property Fecha_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Entrega
            End Get
        End Property

        Public ReadOnly Property Cod_Alba_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Alba_Proveedor
            End Get
        End Property

        Public ReadOnly Property Cod_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Almacen
            End Get
        End Property

        Public ReadOnly Property Tipo_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Albaran
            End Get
        End Property

        Public ReadOnly Property IVA_ExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Exento
            End Get
        End Property

        ''' <summary>
        ''' Accessors for the numbered groups return separate columns. Nothing here ties Cod_IVA_1
        ''' to Por_IVA_1 beyond the shared suffix.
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
        ''' Header-level Total_Base column, separate from Total_Base_1 to Total_Base_5. No
        ''' expression or code here keeps it equal to their sum.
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

        Public ReadOnly Property Total_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Albaran
            End Get
        End Property

        Public ReadOnly Property TraspasadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasado
            End Get
        End Property

        Public ReadOnly Property Serie_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Factura
            End Get
        End Property

        Public ReadOnly Property Cod_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Cod_FRA_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_FRA_Proveedor
            End Get
        End Property

        Public ReadOnly Property Fecha_FRA_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_FRA_Proveedor
            End Get
        End Property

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

        Public ReadOnly Property PrecioCosteActualizarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteActualizar
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer. An index outside 0 to Count - 1 throws IndexOutOfRangeException, and a
        ''' row of another class throws InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesC_CabeceraRow
            Get
                Return CType(Me.Rows(index),AlbaranesC_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed changing event for header rows, carrying AlbaranesC_CabeceraRowChangeEvent.
        ''' </summary>
        Public Event AlbaranesC_CabeceraRowChanging As AlbaranesC_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Typed changed event for header rows, with the same argument class.
        ''' </summary>
        Public Event AlbaranesC_CabeceraRowChanged As AlbaranesC_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' The base method runs first, so plain RowDeleting subscribers are notified before the
        ''' typed event. The typed arguments carry the same row, cast to AlbaranesC_CabeceraRow, and
        ''' the same action.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AlbaranesC_CabeceraRowDeleting(Me, New AlbaranesC_CabeceraRowChangeEvent(CType(e.Row,AlbaranesC_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from Rows outright instead of marking it Deleted, so no pending delete
        ''' is left for an update to send. Lines holding its key stay as they are, because the
        ''' relation has no constraints.
        ''' </summary>
        Public Sub RemoveAlbaranesC_CabeceraRow(ByVal row As AlbaranesC_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AlbaranesC_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed header table, cached in the constructor for column access.
        ''' </summary>
        Private tableAlbaranesC_Cabecera As AlbaranesC_CabeceraDataTable

        ''' <summary>
        ''' Friend and called through the row builder. The cast throws InvalidCastException unless
        ''' the builder's table is an AlbaranesC_CabeceraDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranesC_Cabecera = CType(Me.Table,AlbaranesC_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Part of the parent key. Header getters have no Try/Catch, so DBNull throws
        ''' InvalidCastException here, as in the lines rows.
        ''' </summary>
        Public Property Serie_Albaran() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Serie_AlbaranColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Serie_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second parent key value. Changing it on a header that has lines changes what
        ''' GetChildRows returns for it; the lines' own Codigo values are not updated.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Cod_Proveedor() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_ProveedorColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_ProveedorColumn) = value
            End Set
        End Property

        Public Property Nom_Proveedor() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Nom_ProveedorColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Nom_ProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter. DBNull throws, so a header loaded without Fecha_Albaran cannot be read
        ''' through this property.
        ''' </summary>
        Public Property Fecha_Albaran() As Date
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Fecha_AlbaranColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Fecha_AlbaranColumn) = value
            End Set
        End Property

        Public Property Fecha_Entrega() As Date
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Fecha_EntregaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Fecha_EntregaColumn) = value
            End Set
        End Property

        Public Property Cod_Alba_Proveedor() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_Alba_ProveedorColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_Alba_ProveedorColumn) = value
            End Set
        End Property

        Public Property Cod_Almacen() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_AlmacenColumn) = value
            End Set
        End Property

        Public Property Tipo_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Tipo_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Tipo_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter that throws on DBNull instead of returning False.
        ''' </summary>
        Public Property IVA_Exento() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.IVA_ExentoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.IVA_ExentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of five groups of accessors with the same shape. Every group's getters throw
        ''' InvalidCastException on DBNull, so unused groups need IsNull checks before reading.
        ''' </summary>
        Public Property Cod_IVA_1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_1Column) = value
            End Set
        End Property

        Public Property Por_IVA_1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_IVA_1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_IVA_1Column) = value
            End Set
        End Property

        Public Property Por_RE_1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_RE_1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_RE_1Column) = value
            End Set
        End Property

        Public Property Total_Base_1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_Base_1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_Base_1Column) = value
            End Set
        End Property

        Public Property Total_IVA_1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_IVA_1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_IVA_1Column) = value
            End Set
        End Property

        Public Property Total_RE_1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_RE_1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_RE_1Column) = value
            End Set
        End Property

        Public Property Cod_IVA_2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_2Column) = value
            End Set
        End Property

        Public Property Por_IVA_2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_IVA_2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_IVA_2Column) = value
            End Set
        End Property

        Public Property Por_RE_2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_RE_2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_RE_2Column) = value
            End Set
        End Property

        Public Property Total_Base_2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_Base_2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_Base_2Column) = value
            End Set
        End Property

        Public Property Total_IVA_2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_IVA_2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_IVA_2Column) = value
            End Set
        End Property

        Public Property Total_RE_2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_RE_2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_RE_2Column) = value
            End Set
        End Property

        Public Property Cod_IVA_3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_3Column) = value
            End Set
        End Property

        Public Property Por_IVA_3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_IVA_3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_IVA_3Column) = value
            End Set
        End Property

        Public Property Por_RE_3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_RE_3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_RE_3Column) = value
            End Set
        End Property

        Public Property Total_Base_3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_Base_3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_Base_3Column) = value
            End Set
        End Property

        Public Property Total_IVA_3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_IVA_3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_IVA_3Column) = value
            End Set
        End Property

        Public Property Total_RE_3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_RE_3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_RE_3Column) = value
            End Set
        End Property

        Public Property Cod_IVA_4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_4Column) = value
            End Set
        End Property

        Public Property Por_IVA_4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_IVA_4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_IVA_4Column) = value
            End Set
        End Property

        Public Property Por_RE_4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_RE_4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_RE_4Column) = value
            End Set
        End Property

        Public Property Total_Base_4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_Base_4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_Base_4Column) = value
            End Set
        End Property

        Public Property Total_IVA_4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_IVA_4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_IVA_4Column) = value
            End Set
        End Property

        Public Property Total_RE_4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_RE_4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_RE_4Column) = value
            End Set
        End Property

        Public Property Cod_IVA_5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_IVA_5Column) = value
            End Set
        End Property

        Public Property Por_IVA_5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_IVA_5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_IVA_5Column) = value
            End Set
        End Property

        Public Property Por_RE_5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Por_RE_5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Por_RE_5Column) = value
            End Set
        End Property

        Public Property Total_Base_5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_Base_5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_Base_5Column) = value
            End Set
        End Property

        Public Property Total_IVA_5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_IVA_5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_IVA_5Column) = value
            End Set
        End Property

        Public Property Total_RE_5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_RE_5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_RE_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes the stored header total only; it does not sum the numbered Total_Base
        ''' groups.
        ''' </summary>
        Public Property Total_Base() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_BaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_BaseColumn) = value
            End Set
        End Property

        Public Property Total_IVA() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_IVAColumn) = value
            End Set
        End Property

        Public Property Total_RE() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_REColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_REColumn) = value
            End Set
        End Property

        Public Property Total_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Total_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Total_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull throws on read, so a header with no Traspasado value cannot be tested as False.
        ''' </summary>
        Public Property Traspasado() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.TraspasadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.TraspasadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String invoice field. A header with no invoice yet, stored as DBNull, throws
        ''' InvalidCastException here.
        ''' </summary>
        Public Property Serie_Factura() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Serie_FacturaColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Serie_FacturaColumn) = value
            End Set
        End Property

        Public Property Cod_Factura() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter; it throws on DBNull like Fecha_Albaran.
        ''' </summary>
        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Cod_FRA_Proveedor() As String
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Cod_FRA_ProveedorColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Cod_FRA_ProveedorColumn) = value
            End Set
        End Property

        Public Property Fecha_FRA_Proveedor() As Date
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Fecha_FRA_ProveedorColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Fecha_FRA_ProveedorColumn) = value
            End Set
        End Property

        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Trasp_ComunicacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Fecha_Trasp_Comunic() As Date
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Fecha_Trasp_ComunicColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Fecha_Trasp_ComunicColumn) = value
            End Set
        End Property

        Public Property Tiene_RE() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.Tiene_REColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.Tiene_REColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Header-level flag, separate from the column with the same name on each line.
        ''' </summary>
        Public Property PrecioCosteActualizar() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesC_Cabecera.PrecioCosteActualizarColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesC_Cabecera.PrecioCosteActualizarColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed header events: the row and action, set once in the constructor.
    ''' </summary>
    Public Class AlbaranesC_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AlbaranesC_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action unchanged. OnRowDeleting builds this from e.Row cast to the
        ''' header row class and from e.Action.
        ''' </summary>
        Public Sub New(ByVal row As AlbaranesC_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As AlbaranesC_CabeceraRow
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

    Partial Public Class AlbaranesC_SublineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesC_SublineasRow)
        ''' <summary>
        ''' Field order matches the order in which InitClass adds the columns, which is also the
        ''' order the values array in AddAlbaranesC_SublineasRow must follow.
        ''' </summary>
        Private columnSerie_Albaran As Global.System.Data.DataColumn
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnSublinea As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnN_Serie As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "AlbaranesC_Sublineas", the string DsAlbaranesC.InitVars uses to find
        ''' it, and then builds its seven columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "AlbaranesC_Sublineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings. Inherited Locale, CaseSensitive and Namespace stay
        ''' inherited, and table.DataSet must not be Nothing.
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
        ''' Returns the reference cached by InitClass or InitVars. After a clone, it refers to the
        ''' clone's column only once InitVars has run.
        ''' </summary>
        Public ReadOnly Property Serie_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Albaran
            End Get
        End Property

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSublinea
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property N_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Serie
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer. Rows this table creates are AlbaranesC_SublineasRow objects through
        ''' NewRowFromBuilder, so the cast holds for them. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesC_SublineasRow
            Get
                Return CType(Me.Rows(index),AlbaranesC_SublineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging after the untyped RowChanging event.
        ''' </summary>
        Public Event AlbaranesC_SublineasRowChanging As AlbaranesC_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged after the untyped RowChanged event.
        ''' </summary>
        Public Event AlbaranesC_SublineasRowChanged As AlbaranesC_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleting after the untyped RowDeleting event.
        ''' </summary>
        Public Event AlbaranesC_SublineasRowDeleting As AlbaranesC_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleted after the untyped RowDeleted event.
        ''' </summary>
        Public Event AlbaranesC_SublineasRowDeleted As AlbaranesC_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewAlbaranesC_SublineasRow. Rows.Add throws ArgumentException if the
        ''' row already belongs to this or another table.
        ''' </summary>
        Public Overloads Sub AddAlbaranesC_SublineasRow(ByVal row As AlbaranesC_SublineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call, and returns it so the caller keeps a typed
        ''' reference. The Decimal and Date parameters cannot carry DBNull, so call a SetXNull
        ''' method afterwards to clear one of those columns.
        ''' </summary>
        Public Overloads Function AddAlbaranesC_SublineasRow( _
                    ByVal Serie_Albaran As String,  _
                    ByVal Codigo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Sublinea As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal N_Serie As String) As AlbaranesC_SublineasRow
            ' NewRow goes through NewRowFromBuilder, so this cast always gets an
            ' AlbaranesC_SublineasRow.
            Dim rowAlbaranesC_SublineasRow As AlbaranesC_SublineasRow = CType(Me.NewRow,AlbaranesC_SublineasRow)
            ' Positions follow the column order from InitClass: 0 Serie_Albaran, 1 Codigo, 2
            ' Linea, 3 Sublinea, 4 Almacen, 5 Cod_Articulo, 6 N_Serie. Reordering the columns
            ' without reordering this array would put values in the wrong columns, or fail
            ' conversion when a String lands in a Decimal column.
            Dim columnValuesArray() As Object = New Object() {Serie_Albaran, Codigo, Linea, Sublinea, Almacen, Cod_Articulo, N_Serie}
            ' If a value cannot be converted to its column's type, this assignment throws before
            ' Rows.Add runs, so the table stays unchanged.
            rowAlbaranesC_SublineasRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, which the overrides below
            ' forward as typed events.
            Me.Rows.Add(rowAlbaranesC_SublineasRow)
            Return rowAlbaranesC_SublineasRow
        End Function

        ''' <summary>
        ''' Copies the schema without rows. InitVars then points the column fields at the clone's
        ''' columns by name, so the clone's accessors and row properties read its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbaranesC_SublineasDataTable = CType(MyBase.Clone,AlbaranesC_SublineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create a typed instance instead of a plain DataTable, so
        ''' the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesC_SublineasDataTable()
        End Function

        ''' <summary>
        ''' Reads each column field again by name. A name missing from Columns leaves its field
        ''' Nothing, and the matching row property then throws when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie_Albaran = MyBase.Columns("Serie_Albaran")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnN_Serie = MyBase.Columns("N_Serie")
        End Sub

        ''' <summary>
        ''' Creates the seven columns with no expression and with Element mapping, so each is
        ''' written as a child element in XML. None changes AllowDBNull, so every column accepts
        ''' DBNull, which the SetXNull methods rely on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie_Albaran = New Global.System.Data.DataColumn("Serie_Albaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Albaran)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSublinea = New Global.System.Data.DataColumn("Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSublinea)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnN_Serie = New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie)
        End Sub

        ''' <summary>
        ''' Typed wrapper around NewRow. The row stays detached until it is added with
        ''' AddAlbaranesC_SublineasRow or Rows.Add.
        ''' </summary>
        Public Function NewAlbaranesC_SublineasRow() As AlbaranesC_SublineasRow
            Return CType(Me.NewRow,AlbaranesC_SublineasRow)
        End Function

        ''' <summary>
        ''' NewRow calls this with a builder bound to this table. Returning the typed class makes
        ''' the rows this table creates AlbaranesC_SublineasRow objects, which the indexer and the
        ''' event overrides cast to.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesC_SublineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesC_SublineasRow)
        End Function

        ''' <summary>
        ''' The base method runs first, so untyped RowChanged subscribers are notified before the
        ''' typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AlbaranesC_SublineasRowChanged(Me, New AlbaranesC_SublineasRowChangeEvent(CType(e.Row,AlbaranesC_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler that throws, typed or not, sends its exception out of the call that made the
        ''' change, such as a property setter or Rows.Add.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AlbaranesC_SublineasRowChanging(Me, New AlbaranesC_SublineasRowChangeEvent(CType(e.Row,AlbaranesC_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion. The row's state is then Deleted, so reading its current values
        ''' from a handler throws.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AlbaranesC_SublineasRowDeleted(Me, New AlbaranesC_SublineasRowChangeEvent(CType(e.Row,AlbaranesC_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AlbaranesC_SublineasRowDeleting(Me, New AlbaranesC_SublineasRowChangeEvent(CType(e.Row,AlbaranesC_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted row for an update to send.
        ''' </summary>
        Public Sub RemoveAlbaranesC_SublineasRow(ByVal row As AlbaranesC_SublineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AlbaranesC_SublineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed sublines table, cached in the constructor.
        ''' </summary>
        Private tableAlbaranesC_Sublineas As AlbaranesC_SublineasDataTable

        ''' <summary>
        ''' Friend and reached through the row builder. The cast needs the builder's table to be an
        ''' AlbaranesC_SublineasDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranesC_Sublineas = CType(Me.Table,AlbaranesC_SublineasDataTable)
        End Sub

        ''' <summary>
        ''' The getter turns the InvalidCastException from reading DBNull into a
        ''' StrongTypingException that names the column and table. Call IsSerie_AlbaranNull first to
        ''' avoid it.
        ''' </summary>
        Public Property Serie_Albaran() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas.Serie_AlbaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Albaran' in table 'AlbaranesC_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas.Serie_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same wrapping for a Decimal column. A null Codigo reads as StrongTypingException, never
        ''' as 0.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'AlbaranesC_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea gets the same DBNull handling. IsLineaNull is the way to test for a missing value
        ''' without an exception.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'AlbaranesC_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Sublinea gets the same handling. It throws StrongTypingException when the value was
        ''' never set on a row built with NewRow.
        ''' </summary>
        Public Property Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas.SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sublinea' in table 'AlbaranesC_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas.SublineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Almacen: a Decimal read with the same wrapper.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'AlbaranesC_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Articulo: a Decimal read with the same wrapper.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'AlbaranesC_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column. DBNull throws instead of reading as Nothing, so test with IsN_SerieNull.
        ''' </summary>
        Public Property N_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas.N_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie' in table 'AlbaranesC_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas.N_SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the current value is DBNull, including a new row whose column was never set.
        ''' Use it before reading Serie_Albaran.
        ''' </summary>
        Public Function IsSerie_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas.Serie_AlbaranColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the column accepts. It raises the same change events as any setter.
        ''' </summary>
        Public Sub SetSerie_AlbaranNull()
            Me(Me.tableAlbaranesC_Sublineas.Serie_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Codigo before reading it.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas.CodigoColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo to DBNull, which later makes the Codigo getter throw
        ''' StrongTypingException.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableAlbaranesC_Sublineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Linea.
        ''' </summary>
        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas.LineaColumn)
        End Function

        ''' <summary>
        ''' Clears Linea to DBNull.
        ''' </summary>
        Public Sub SetLineaNull()
            Me(Me.tableAlbaranesC_Sublineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Sublinea.
        ''' </summary>
        Public Function IsSublineaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas.SublineaColumn)
        End Function

        ''' <summary>
        ''' Clears Sublinea to DBNull.
        ''' </summary>
        Public Sub SetSublineaNull()
            Me(Me.tableAlbaranesC_Sublineas.SublineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Almacen.
        ''' </summary>
        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas.AlmacenColumn)
        End Function

        ''' <summary>
        ''' Clears Almacen to DBNull.
        ''' </summary>
        Public Sub SetAlmacenNull()
            Me(Me.tableAlbaranesC_Sublineas.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Cod_Articulo.
        ''' </summary>
        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas.Cod_ArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Cod_Articulo to DBNull.
        ''' </summary>
        Public Sub SetCod_ArticuloNull()
            Me(Me.tableAlbaranesC_Sublineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for N_Serie. Use it before reading the string.
        ''' </summary>
        Public Function IsN_SerieNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas.N_SerieColumn)
        End Function

        ''' <summary>
        ''' Clears N_Serie to DBNull, not to an empty string.
        ''' </summary>
        Public Sub SetN_SerieNull()
            Me(Me.tableAlbaranesC_Sublineas.N_SerieColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the four typed sublines events, built by the OnRow overrides from e.Row and
    ''' e.Action.
    ''' </summary>
    Public Class AlbaranesC_SublineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AlbaranesC_SublineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values unchanged. They cannot be changed afterwards.
        ''' </summary>
        Public Sub New(ByVal row As AlbaranesC_SublineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row instance the table changed.
        ''' </summary>
        Public ReadOnly Property Row() As AlbaranesC_SublineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction of the underlying event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class AlbaranesC_Sublineas_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesC_Sublineas_TyCRow)
        ''' <summary>
        ''' Ten columns, in the order InitClass adds them and AddAlbaranesC_Sublineas_TyCRow fills
        ''' them: Serie_Albaran, Codigo, Linea, Cod_Articulo, D1, D2, D3, Uds, Almacen, Fecha.
        ''' </summary>
        Private columnSerie_Albaran As Global.System.Data.DataColumn
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "AlbaranesC_Sublineas_TyC", the string DsAlbaranesC.InitVars uses to
        ''' find it, and then builds its ten columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "AlbaranesC_Sublineas_TyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings only, with the same rule as the other tables: inherited
        ''' values stay inherited, and table.DataSet must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares culture names. Only a different name is copied onto this table.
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
        ''' Returns the cached column reference, which is valid once InitClass or InitVars has run.
        ''' </summary>
        Public ReadOnly Property Serie_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Albaran
            End Get
        End Property

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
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
        ''' D1, D2 and D3 are three Decimal columns with the same handling throughout this class.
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

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer. An index outside 0 to Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesC_Sublineas_TyCRow
            Get
                Return CType(Me.Rows(index),AlbaranesC_Sublineas_TyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the untyped RowChanging event, with the typed row and action.
        ''' </summary>
        Public Event AlbaranesC_Sublineas_TyCRowChanging As AlbaranesC_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Raised after the untyped RowChanged event.
        ''' </summary>
        Public Event AlbaranesC_Sublineas_TyCRowChanged As AlbaranesC_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Raised after the untyped RowDeleting event, while the row can still be read.
        ''' </summary>
        Public Event AlbaranesC_Sublineas_TyCRowDeleting As AlbaranesC_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Raised after the untyped RowDeleted event.
        ''' </summary>
        Public Event AlbaranesC_Sublineas_TyCRowDeleted As AlbaranesC_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Adds a detached row made by NewAlbaranesC_Sublineas_TyCRow. Rows.Add throws
        ''' ArgumentException if the row already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddAlbaranesC_Sublineas_TyCRow(ByVal row As AlbaranesC_Sublineas_TyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it. None of the ten parameters can
        ''' be DBNull through this overload.
        ''' </summary>
        Public Overloads Function AddAlbaranesC_Sublineas_TyCRow( _
                    ByVal Serie_Albaran As String,  _
                    ByVal Codigo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Fecha As Date) As AlbaranesC_Sublineas_TyCRow
            ' The cast holds because NewRow builds rows through NewRowFromBuilder.
            Dim rowAlbaranesC_Sublineas_TyCRow As AlbaranesC_Sublineas_TyCRow = CType(Me.NewRow,AlbaranesC_Sublineas_TyCRow)
            ' Index 0 is Serie_Albaran, 4 to 6 are D1 to D3, 7 is Uds, 8 is Almacen and 9 is
            ' Fecha. This must match the InitClass order, or values land in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Serie_Albaran, Codigo, Linea, Cod_Articulo, D1, D2, D3, Uds, Almacen, Fecha}
            ' A value that does not fit its column type makes this throw while the row is still
            ' detached, so the table stays unchanged.
            rowAlbaranesC_Sublineas_TyCRow.ItemArray = columnValuesArray
            ' Raises RowChanging and RowChanged with action Add, which are forwarded as typed
            ' events.
            Me.Rows.Add(rowAlbaranesC_Sublineas_TyCRow)
            Return rowAlbaranesC_Sublineas_TyCRow
        End Function

        ''' <summary>
        ''' Copies the schema without rows. InitVars then binds the ten column fields to the clone's
        ''' columns by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbaranesC_Sublineas_TyCDataTable = CType(MyBase.Clone,AlbaranesC_Sublineas_TyCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy produce this typed class, which the cast in Clone needs.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesC_Sublineas_TyCDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name again. A missing name leaves its field Nothing, and the row
        ''' property for that column then throws.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie_Albaran = MyBase.Columns("Serie_Albaran")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        ''' <summary>
        ''' Element mapping and no expression for every column. AllowDBNull stays at its default, so
        ''' each column accepts DBNull and the SetXNull methods work.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie_Albaran = New Global.System.Data.DataColumn("Serie_Albaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Albaran)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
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
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            ' Fecha is the only Date column in this table. Its getter throws StrongTypingException
            ' on DBNull like the others.
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
        End Sub

        ''' <summary>
        ''' Typed wrapper around NewRow. The row stays detached until it is added.
        ''' </summary>
        Public Function NewAlbaranesC_Sublineas_TyCRow() As AlbaranesC_Sublineas_TyCRow
            Return CType(Me.NewRow,AlbaranesC_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates an AlbaranesC_Sublineas_TyCRow, which the indexer and
        ''' the event overrides rely on when they cast.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesC_Sublineas_TyCRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesC_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' The base method runs first, so untyped RowChanged subscribers are notified before the
        ''' typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AlbaranesC_Sublineas_TyCRowChanged(Me, New AlbaranesC_Sublineas_TyCRowChangeEvent(CType(e.Row,AlbaranesC_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from any handler here leaves the call that made the change, such as a
        ''' setter or Rows.Add.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AlbaranesC_Sublineas_TyCRowChanging(Me, New AlbaranesC_Sublineas_TyCRowChangeEvent(CType(e.Row,AlbaranesC_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion, when the row's state is Deleted and its current values can no
        ''' longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AlbaranesC_Sublineas_TyCRowDeleted(Me, New AlbaranesC_Sublineas_TyCRowChangeEvent(CType(e.Row,AlbaranesC_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AlbaranesC_Sublineas_TyCRowDeleting(Me, New AlbaranesC_Sublineas_TyCRowChangeEvent(CType(e.Row,AlbaranesC_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, with no Deleted state kept for an update.
        ''' </summary>
        Public Sub RemoveAlbaranesC_Sublineas_TyCRow(ByVal row As AlbaranesC_Sublineas_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AlbaranesC_Sublineas_TyCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed TyC table, cached in the constructor.
        ''' </summary>
        Private tableAlbaranesC_Sublineas_TyC As AlbaranesC_Sublineas_TyCDataTable

        ''' <summary>
        ''' Friend and reached through the row builder. The cast needs the builder's table to be an
        ''' AlbaranesC_Sublineas_TyCDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranesC_Sublineas_TyC = CType(Me.Table,AlbaranesC_Sublineas_TyCDataTable)
        End Sub

        ''' <summary>
        ''' Reading DBNull throws StrongTypingException naming the column and table, with the cast
        ''' exception as its inner exception. IsSerie_AlbaranNull tests first.
        ''' </summary>
        Public Property Serie_Albaran() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.Serie_AlbaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Albaran' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.Serie_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read with the same wrapper. A null Codigo throws instead of reading as 0.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1, like D2 and D3 below, wraps a DBNull read in StrongTypingException. IsD1Null tests
        ''' first.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds is a Decimal read. A row added through NewRow without Uds set throws here until a
        ''' value is stored.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Almacen: a Decimal read with the same wrapper.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter. DBNull cannot become a Date, so it throws StrongTypingException.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesC_Sublineas_TyC.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'AlbaranesC_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesC_Sublineas_TyC.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Serie_Albaran holds DBNull.
        ''' </summary>
        Public Function IsSerie_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.Serie_AlbaranColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull and raises the usual change events.
        ''' </summary>
        Public Sub SetSerie_AlbaranNull()
            Me(Me.tableAlbaranesC_Sublineas_TyC.Serie_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Codigo.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.CodigoColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo to DBNull.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableAlbaranesC_Sublineas_TyC.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Linea.
        ''' </summary>
        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.LineaColumn)
        End Function

        ''' <summary>
        ''' Clears Linea to DBNull.
        ''' </summary>
        Public Sub SetLineaNull()
            Me(Me.tableAlbaranesC_Sublineas_TyC.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Cod_Articulo.
        ''' </summary>
        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.Cod_ArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Cod_Articulo to DBNull.
        ''' </summary>
        Public Sub SetCod_ArticuloNull()
            Me(Me.tableAlbaranesC_Sublineas_TyC.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for D1. D2 and D3 have matching pairs.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.D1Column)
        End Function

        ''' <summary>
        ''' Clears D1 to DBNull.
        ''' </summary>
        Public Sub SetD1Null()
            Me(Me.tableAlbaranesC_Sublineas_TyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableAlbaranesC_Sublineas_TyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableAlbaranesC_Sublineas_TyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Uds.
        ''' </summary>
        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.UdsColumn)
        End Function

        ''' <summary>
        ''' Clears Uds to DBNull.
        ''' </summary>
        Public Sub SetUdsNull()
            Me(Me.tableAlbaranesC_Sublineas_TyC.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Almacen.
        ''' </summary>
        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.AlmacenColumn)
        End Function

        ''' <summary>
        ''' Clears Almacen to DBNull.
        ''' </summary>
        Public Sub SetAlmacenNull()
            Me(Me.tableAlbaranesC_Sublineas_TyC.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Fecha. Use it before reading the Date.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesC_Sublineas_TyC.FechaColumn)
        End Function

        ''' <summary>
        ''' Clears Fecha to DBNull, after which the Fecha getter throws StrongTypingException.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableAlbaranesC_Sublineas_TyC.FechaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the four typed TyC events: the row and action, both read-only.
    ''' </summary>
    Public Class AlbaranesC_Sublineas_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AlbaranesC_Sublineas_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as passed by the table's OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As AlbaranesC_Sublineas_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row instance that changed.
        ''' </summary>
        Public ReadOnly Property Row() As AlbaranesC_Sublineas_TyCRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction of the underlying event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
