Option Strict Off
Option Explicit On

'Members of the typed DataSet DsFacturasC that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsFacturasC
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds four typed tables: the header table FacturasC_Cabecera, its child tables
    ''' FacturasC_Lineas and FacturasC_Vtos, and the standalone table VistaTransferenciasCompras.
    ''' Two relations join the header to each child table on the compound key Serie plus N_FRA.
    ''' InitClass creates the tables first and the relations after, since each relation is built
    ''' from the tables' key columns. InitVars later re-reads tables and relations by name, so a
    ''' clone's fields refer to its own objects. Each typed table routes NewRow to its typed row
    ''' class and raises every base row event again as a typed event.
    ''' </summary>
    Private tableFacturasC_Lineas As FacturasC_LineasDataTable
    Private tableFacturasC_Vtos As FacturasC_VtosDataTable
    Private tableFacturasC_Cabecera As FacturasC_CabeceraDataTable

    ''' <summary>
    ''' No relation created here includes this table, so its rows are never reached through
    ''' GetChildRows or GetParentRow from a header.
    ''' </summary>
    Private tableVistaTransferenciasCompras As VistaTransferenciasComprasDataTable

    ''' <summary>
    ''' Both relation fields are set in InitClass and re-read from Relations by name in InitVars.
    ''' They let code move from a header row to its child rows, and back, without searching the
    ''' child tables.
    ''' </summary>
    Private relationFK_FacturasC_Vtos_FacturasC_Cabecera As Global.System.Data.DataRelation

    Private relationFK_FacturasC_Lineas_FacturasC_Cabecera As Global.System.Data.DataRelation

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so tables and relations are assembled while
    ''' the DataSet is flagged as initializing. Before that, every table and relation field is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field, which only InitClass and InitVars set. On a clone it is the
    ''' clone's own table because Clone calls InitVars.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasC_Lineas() As FacturasC_LineasDataTable
        Get
            Return Me.tableFacturasC_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Cached the same way. This table is the child side of FK_FacturasC_Vtos_FacturasC_Cabecera.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasC_Vtos() As FacturasC_VtosDataTable
        Get
            Return Me.tableFacturasC_Vtos
        End Get
    End Property

    ''' <summary>
    ''' The header table is the parent side of both relations, so its Serie and N_FRA columns are
    ''' the ones that child keys are matched against.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasC_Cabecera() As FacturasC_CabeceraDataTable
        Get
            Return Me.tableFacturasC_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Cached like the other tables. This table takes part in no relation.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaTransferenciasCompras() As VistaTransferenciasComprasDataTable
        Get
            Return Me.tableVistaTransferenciasCompras
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone builds a new DsFacturasC with the same schema, relations and no rows. InitVars
    ''' rebinds that instance's table and relation fields by name, and SchemaSerializationMode is
    ''' copied so the clone serializes its schema the same way.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsFacturasC = CType(MyBase.Clone,DsFacturasC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Called by Clone. It rebinds every table, its columns and both relations.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Each table is found by name, and Tables returns Nothing for an unknown name, so the Nothing
    ''' checks skip that table's InitVars. With initTable False only the table and relation fields
    ''' are rebound, and column fields inside the tables stay unchanged.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of Nothing gives Nothing. A table with this name of another class would throw
        ' InvalidCastException.
        Me.tableFacturasC_Lineas = CType(MyBase.Tables("FacturasC_Lineas"),FacturasC_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasC_Lineas) Is Nothing) Then
                Me.tableFacturasC_Lineas.InitVars
            End If
        End If
        Me.tableFacturasC_Vtos = CType(MyBase.Tables("FacturasC_Vtos"),FacturasC_VtosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasC_Vtos) Is Nothing) Then
                Me.tableFacturasC_Vtos.InitVars
            End If
        End If
        Me.tableFacturasC_Cabecera = CType(MyBase.Tables("FacturasC_Cabecera"),FacturasC_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasC_Cabecera) Is Nothing) Then
                Me.tableFacturasC_Cabecera.InitVars
            End If
        End If
        ' Relations are re-read after the three tables they join. The collection returns Nothing
        ' for an unknown name, which leaves the field Nothing without an error.
        Me.relationFK_FacturasC_Lineas_FacturasC_Cabecera = Me.Relations("FK_FacturasC_Lineas_FacturasC_Cabecera")
        Me.relationFK_FacturasC_Vtos_FacturasC_Cabecera = Me.Relations("FK_FacturasC_Vtos_FacturasC_Cabecera")
        ' Looked up last because no relation depends on it.
        Me.tableVistaTransferenciasCompras = CType(MyBase.Tables("VistaTransferenciasCompras"),VistaTransferenciasComprasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaTransferenciasCompras) Is Nothing) Then
                Me.tableVistaTransferenciasCompras.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet's XML name, empty prefix and namespace, turns on constraint checking and
    ''' embeds the schema when serialized. Tables are then created and added, and only after that
    ''' are the relations built from their columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsFacturasC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFacturasC.xsd"
        ' Both relations below pass False for createConstraints, so they add no unique or
        ' foreign-key constraint for this setting to enforce.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are added before the relations because each DataRelation takes columns of these
        ' tables, and Relations.Add needs both tables to belong to this DataSet. Adding tables in
        ' this order also fixes their index in Tables.
        Me.tableFacturasC_Lineas = New FacturasC_LineasDataTable()
        MyBase.Tables.Add(Me.tableFacturasC_Lineas)
        Me.tableFacturasC_Vtos = New FacturasC_VtosDataTable()
        MyBase.Tables.Add(Me.tableFacturasC_Vtos)
        Me.tableFacturasC_Cabecera = New FacturasC_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableFacturasC_Cabecera)
        Me.tableVistaTransferenciasCompras = New VistaTransferenciasComprasDataTable()
        MyBase.Tables.Add(Me.tableVistaTransferenciasCompras)
        ' Joins header to lines on Serie and N_FRA, matched pairwise by position. Example: a
        ' header with Serie "A" and N_FRA 15 has as children the lines with Serie "A" and N_FRA
        ' 15, and 15 and 15.0 compare equal as Decimal. With False, no foreign key is created, so
        ' a line whose pair matches no header is accepted and its GetParentRow returns Nothing.
        Me.relationFK_FacturasC_Lineas_FacturasC_Cabecera = New Global.System.Data.DataRelation("FK_FacturasC_Lineas_FacturasC_Cabecera", New Global.System.Data.DataColumn() {Me.tableFacturasC_Cabecera.SerieColumn, Me.tableFacturasC_Cabecera.N_FRAColumn}, New Global.System.Data.DataColumn() {Me.tableFacturasC_Lineas.SerieColumn, Me.tableFacturasC_Lineas.N_FRAColumn}, false)
        Me.Relations.Add(Me.relationFK_FacturasC_Lineas_FacturasC_Cabecera)
        ' Same compound key for the payment rows. Since no constraint is created, deleting or
        ' rekeying a header does not cascade to these rows. They keep their old Serie and N_FRA
        ' and simply stop appearing among its children.
        Me.relationFK_FacturasC_Vtos_FacturasC_Cabecera = New Global.System.Data.DataRelation("FK_FacturasC_Vtos_FacturasC_Cabecera", New Global.System.Data.DataColumn() {Me.tableFacturasC_Cabecera.SerieColumn, Me.tableFacturasC_Cabecera.N_FRAColumn}, New Global.System.Data.DataColumn() {Me.tableFacturasC_Vtos.SerieColumn, Me.tableFacturasC_Vtos.N_FRAColumn}, false)
        Me.Relations.Add(Me.relationFK_FacturasC_Vtos_FacturasC_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler shape for the FacturasC_Lineas events: sender is the table, and e carries the typed
    ''' row and the action.
    ''' </summary>
    Public Delegate Sub FacturasC_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasC_LineasRowChangeEvent)

    ''' <summary>
    ''' Handler shape for the FacturasC_Vtos events.
    ''' </summary>
    Public Delegate Sub FacturasC_VtosRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasC_VtosRowChangeEvent)

    ''' <summary>
    ''' Handler shape for the FacturasC_Cabecera events.
    ''' </summary>
    Public Delegate Sub FacturasC_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasC_CabeceraRowChangeEvent)

    Partial Public Class FacturasC_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached once, so each accessor reaches its column object without casting
        ''' Table.
        ''' </summary>
        Private tableFacturasC_Lineas As FacturasC_LineasDataTable

        ''' <summary>
        ''' The builder attaches the row to its table inside MyBase.New, so Table can be cast and
        ''' cached right away.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasC_Lineas = CType(Me.Table,FacturasC_LineasDataTable)
        End Sub

        ''' <summary>
        ''' No Try wraps this cast, so reading DBNull throws the InvalidCastException from CType
        ''' itself rather than a StrongTypingException. Serie is half of the key that ties this line
        ''' to its header.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.SerieColumn),String)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Other half of the relation key. Changing it moves the line, for navigation, to whichever
        ''' header has the new Serie and N_FRA pair, or to none.
        ''' </summary>
        Public Property N_FRA() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.N_FRAColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.N_FRAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Plain Decimal value. Nothing in this DataSet makes it unique within one invoice, so two
        ''' lines of the same header may share a number.
        ''' </summary>
        Public Property N_Linea() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.N_LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.N_LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like every getter in this row, it throws InvalidCastException when the column holds
        ''' DBNull.
        ''' </summary>
        Public Property Cod_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Cod_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Cod_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Date read, so DBNull fails the cast. There is no Nothing-aware path here; in VB,
        ''' setting Nothing stores the Date default of 1/1/0001 rather than DBNull.
        ''' </summary>
        Public Property Fecha_Albaran() As Date
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Fecha_AlbaranColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Fecha_AlbaranColumn) = value
            End Set
        End Property

        Public Property N_Albaran_Prov() As String
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.N_Albaran_ProvColumn),String)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.N_Albaran_ProvColumn) = value
            End Set
        End Property

        Public Property Fecha_Entrega() As Date
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Fecha_EntregaColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Fecha_EntregaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Only reads and writes the stored value. Nothing in this row sums Base_1 to Base_5 into
        ''' it, so a changed slot leaves this total as it was.
        ''' </summary>
        Public Property Total_Base() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Total_BaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Total_BaseColumn) = value
            End Set
        End Property

        Public Property Total_IVA() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Total_IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Total_IVAColumn) = value
            End Set
        End Property

        Public Property Total_RE() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Total_REColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Total_REColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Also stored on its own; it is not computed from Total_Base, Total_IVA and Total_RE in
        ''' this row.
        ''' </summary>
        Public Property Total_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Total_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Total_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Base_1 to Base_5 are five separate Decimal columns with their own accessors. Nothing in
        ''' this class links slot n to the IVA_Por or RE_Por column of the same number.
        ''' </summary>
        Public Property Base_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Base_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Base_1Column) = value
            End Set
        End Property

        Public Property Base_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Base_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Base_2Column) = value
            End Set
        End Property

        Public Property Base_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Base_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Base_3Column) = value
            End Set
        End Property

        Public Property Base_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Base_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Base_4Column) = value
            End Set
        End Property

        Public Property Base_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Base_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Base_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Percentage slot one of five, stored as entered. This row does not apply it to Base_1.
        ''' </summary>
        Public Property IVA_Por_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.IVA_Por_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.IVA_Por_1Column) = value
            End Set
        End Property

        Public Property IVA_Por_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.IVA_Por_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.IVA_Por_2Column) = value
            End Set
        End Property

        Public Property IVA_Por_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.IVA_Por_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.IVA_Por_3Column) = value
            End Set
        End Property

        Public Property IVA_Por_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.IVA_Por_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.IVA_Por_4Column) = value
            End Set
        End Property

        Public Property IVA_Por_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.IVA_Por_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.IVA_Por_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored like the IVA slots and independent of them here.
        ''' </summary>
        Public Property RE_Por_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.RE_Por_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.RE_Por_1Column) = value
            End Set
        End Property

        Public Property RE_Por_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.RE_Por_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.RE_Por_2Column) = value
            End Set
        End Property

        Public Property RE_Por_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.RE_Por_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.RE_Por_3Column) = value
            End Set
        End Property

        Public Property RE_Por_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.RE_Por_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.RE_Por_4Column) = value
            End Set
        End Property

        Public Property RE_Por_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.RE_Por_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.RE_Por_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Separate from Serie. The relations key on Serie alone, so changing Serie_Original never
        ''' moves the line to another header.
        ''' </summary>
        Public Property Serie_Original() As String
            Get
                Return CType(Me(Me.tableFacturasC_Lineas.Serie_OriginalColumn),String)
            End Get
            Set
                Me(Me.tableFacturasC_Lineas.Serie_OriginalColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the typed line row and its action, fixed at construction and exposed read-only.
    ''' </summary>
    Public Class FacturasC_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasC_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasC_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasC_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' For example, Add when a row joins the table, Change from a setter, or Delete from a
        ''' removal.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class FacturasC_VtosDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasC_VtosRow)

        ''' <summary>
        ''' Builds an empty typed table that takes another table's name. It copies case sensitivity,
        ''' locale and namespace only where these differ from that table's DataSet, and always
        ''' copies prefix and minimum capacity. table.DataSet must not be Nothing.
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
        ''' Serie and N_FRA here are the child side of FK_FacturasC_Vtos_FacturasC_Cabecera. The
        ''' relation holds its own column references, fixed when InitClass built it.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Decimal, matching the header's N_FRA, so keys compare numerically.
        ''' </summary>
        Public ReadOnly Property N_FRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_FRA
            End Get
        End Property

        ''' <summary>
        ''' A line number within an invoice. Nothing here makes it unique per header.
        ''' </summary>
        Public ReadOnly Property N_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Linea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' Decimal amount of this payment row.
        ''' </summary>
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        ''' <summary>
        ''' Boolean flag stored per row. It is independent of Medio_De_Pago, and nothing here keeps
        ''' the two consistent.
        ''' </summary>
        Public ReadOnly Property TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferencia
            End Get
        End Property

        ''' <summary>
        ''' Code held as Decimal, with its text kept in the separate Desc_MedioPago column. No
        ''' lookup ties the two together.
        ''' </summary>
        Public ReadOnly Property Medio_De_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_De_Pago
            End Get
        End Property

        Public ReadOnly Property Desc_MedioPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_MedioPago
            End Get
        End Property

        Public ReadOnly Property Num_TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Transferencia
            End Get
        End Property

        ''' <summary>
        ''' Boolean flag stored per payment row. Nothing here rolls it up into the header's
        ''' Factura_Pagada.
        ''' </summary>
        Public ReadOnly Property PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagado
            End Get
        End Property

        ''' <summary>
        ''' Stored on each payment row next to the header's own Cod_Proveedor. The relation does not
        ''' compare them, so they can differ.
        ''' </summary>
        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        ''' <summary>
        ''' Date that may be DBNull, for example while a row is still unpaid. The row's
        ''' IsFecha_PagoNull tests it.
        ''' </summary>
        Public ReadOnly Property Fecha_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Pago
            End Get
        End Property

        Public ReadOnly Property Cuenta_BancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Bancaria
            End Get
        End Property

        ''' <summary>
        ''' Boolean flag, with the comment text kept separately in Comentario_Devolucion.
        ''' </summary>
        Public ReadOnly Property DevolucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevolucion
            End Get
        End Property

        Public ReadOnly Property Comentario_DevolucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Devolucion
            End Get
        End Property

        ''' <summary>
        ''' Counts all entries in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at index. An index outside 0 to Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasC_VtosRow
            Get
                Return CType(Me.Rows(index),FacturasC_VtosRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each right after the
        ''' matching base event.
        ''' </summary>
        Public Event FacturasC_VtosRowChanging As FacturasC_VtosRowChangeEventHandler

        Public Event FacturasC_VtosRowChanged As FacturasC_VtosRowChangeEventHandler

        Public Event FacturasC_VtosRowDeleting As FacturasC_VtosRowChangeEventHandler

        Public Event FacturasC_VtosRowDeleted As FacturasC_VtosRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow and not already be in a table, or
        ''' ArgumentException is thrown.
        ''' </summary>
        Public Overloads Sub AddFacturasC_VtosRow(ByVal row As FacturasC_VtosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills the row positionally through ItemArray, in the order of the fifteen parameters.
        ''' That order must match the order the table's columns were added. Example:
        ''' AddFacturasC_VtosRow("A", 15D, 1D, ...) stores Serie "A", N_FRA 15 and N_Linea 1, which
        ''' makes the row a child of the header "A"/15 if one exists. A Nothing string element is
        ''' skipped, so its column keeps its default of DBNull.
        ''' </summary>
        Public Overloads Function AddFacturasC_VtosRow( _
                    ByVal Serie As String,  _
                    ByVal N_FRA As Decimal,  _
                    ByVal N_Linea As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Importe As Decimal,  _
                    ByVal Transferencia As Boolean,  _
                    ByVal Medio_De_Pago As Decimal,  _
                    ByVal Desc_MedioPago As String,  _
                    ByVal Num_Transferencia As Decimal,  _
                    ByVal Pagado As Boolean,  _
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Fecha_Pago As Date,  _
                    ByVal Cuenta_Bancaria As String,  _
                    ByVal Devolucion As Boolean,  _
                    ByVal Comentario_Devolucion As String) As FacturasC_VtosRow
            Dim rowFacturasC_VtosRow As FacturasC_VtosRow = CType(Me.NewRow,FacturasC_VtosRow)
            Dim columnValuesArray() As Object = New Object() {Serie, N_FRA, N_Linea, Fecha, Importe, Transferencia, Medio_De_Pago, Desc_MedioPago, Num_Transferencia, Pagado, Cod_Proveedor, Fecha_Pago, Cuenta_Bancaria, Devolucion, Comentario_Devolucion}
            rowFacturasC_VtosRow.ItemArray = columnValuesArray
            ' Rows.Add raises the Changing and Changed events with action Add. Because the
            ' relation created no constraint, the add succeeds even when no header has this Serie
            ' and N_FRA.
            Me.Rows.Add(rowFacturasC_VtosRow)
            Return rowFacturasC_VtosRow
        End Function

        ''' <summary>
        ''' The base clone creates the new table through CreateInstance and copies its columns.
        ''' InitVars rebinds the fifteen column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasC_VtosDataTable = CType(MyBase.Clone,FacturasC_VtosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class makes Clone and Copy produce a FacturasC_VtosDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasC_VtosDataTable()
        End Function

        ''' <summary>
        ''' Each column is found by name. An unknown name leaves its field Nothing, and the matching
        ''' row property fails on access.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnN_FRA = MyBase.Columns("N_FRA")
            Me.columnN_Linea = MyBase.Columns("N_Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnTransferencia = MyBase.Columns("Transferencia")
            Me.columnMedio_De_Pago = MyBase.Columns("Medio_De_Pago")
            Me.columnDesc_MedioPago = MyBase.Columns("Desc_MedioPago")
            Me.columnNum_Transferencia = MyBase.Columns("Num_Transferencia")
            Me.columnPagado = MyBase.Columns("Pagado")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnFecha_Pago = MyBase.Columns("Fecha_Pago")
            Me.columnCuenta_Bancaria = MyBase.Columns("Cuenta_Bancaria")
            Me.columnDevolucion = MyBase.Columns("Devolucion")
            Me.columnComentario_Devolucion = MyBase.Columns("Comentario_Devolucion")
        End Sub

        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray positions used by
        ''' AddFacturasC_VtosRow. Columns are created with no expression and default AllowDBNull, so
        ''' every column may hold DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnN_FRA = New Global.System.Data.DataColumn("N_FRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_FRA)
            Me.columnN_Linea = New Global.System.Data.DataColumn("N_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Linea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnTransferencia = New Global.System.Data.DataColumn("Transferencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferencia)
            Me.columnMedio_De_Pago = New Global.System.Data.DataColumn("Medio_De_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedio_De_Pago)
            Me.columnDesc_MedioPago = New Global.System.Data.DataColumn("Desc_MedioPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_MedioPago)
            Me.columnNum_Transferencia = New Global.System.Data.DataColumn("Num_Transferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transferencia)
            Me.columnPagado = New Global.System.Data.DataColumn("Pagado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagado)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            ' Fecha_Pago is a Date column separate from Fecha, so a row may have one without the
            ' other.
            Me.columnFecha_Pago = New Global.System.Data.DataColumn("Fecha_Pago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pago)
            Me.columnCuenta_Bancaria = New Global.System.Data.DataColumn("Cuenta_Bancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Bancaria)
            Me.columnDevolucion = New Global.System.Data.DataColumn("Devolucion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucion)
            Me.columnComentario_Devolucion = New Global.System.Data.DataColumn("Comentario_Devolucion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Devolucion)
        End Sub

        ''' <summary>
        ''' Returns a detached row holding only defaults. It is not in Rows and raises no events
        ''' until added.
        ''' </summary>
        Public Function NewFacturasC_VtosRow() As FacturasC_VtosRow
            Return CType(Me.NewRow,FacturasC_VtosRow)
        End Function

        ''' <summary>
        ''' DataTable.NewRow calls this, so every row made here is a FacturasC_VtosRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasC_VtosRow(builder)
        End Function

        ''' <summary>
        ''' Lets base-class row arrays, such as Select results, be typed FacturasC_VtosRow arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasC_VtosRow)
        End Function

        ''' <summary>
        ''' The base call raises the untyped event, and the typed event follows with the same row
        ''' and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasC_VtosRowChanged(Me, New FacturasC_VtosRowChangeEvent(CType(e.Row,FacturasC_VtosRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception thrown by a handler here propagates to the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasC_VtosRowChanging(Me, New FacturasC_VtosRowChangeEvent(CType(e.Row,FacturasC_VtosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows that were loaded or accepted are now Deleted, so reading their current values
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasC_VtosRowDeleted(Me, New FacturasC_VtosRowChangeEvent(CType(e.Row,FacturasC_VtosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row is still readable, before the delete takes effect.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasC_VtosRowDeleting(Me, New FacturasC_VtosRowChangeEvent(CType(e.Row,FacturasC_VtosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deletes the row and accepts the removal at once, so no Deleted row is left for a later
        ''' update. A row that is not in this table throws IndexOutOfRangeException.
        ''' </summary>
        Public Sub RemoveFacturasC_VtosRow(ByVal row As FacturasC_VtosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasC_VtosRow
        Inherits Global.System.Data.DataRow
        Private tableFacturasC_Vtos As FacturasC_VtosDataTable

        ''' <summary>
        ''' Caches the typed table that the builder has already attached to the row.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasC_Vtos = CType(Me.Table,FacturasC_VtosDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column, so check IsSerieNull first.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guarded read as Serie. Assigning a new value moves the row, for navigation, to the
        ''' header with the new key pair.
        ''' </summary>
        Public Property N_FRA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.N_FRAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_FRA' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.N_FRAColumn) = value
            End Set
        End Property

        Public Property N_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.N_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Linea' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.N_LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date read guarded the same way. A Date cannot hold DBNull, so the getter throws instead
        ''' of returning a default.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Three stored states (True, False or DBNull), but only two are readable through this
        ''' getter.
        ''' </summary>
        Public Property Transferencia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.TransferenciaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transferencia' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.TransferenciaColumn) = value
            End Set
        End Property

        Public Property Medio_De_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.Medio_De_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medio_De_Pago' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.Medio_De_PagoColumn) = value
            End Set
        End Property

        Public Property Desc_MedioPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.Desc_MedioPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_MedioPago' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.Desc_MedioPagoColumn) = value
            End Set
        End Property

        Public Property Num_Transferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.Num_TransferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Transferencia' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.Num_TransferenciaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Check IsPagadoNull before treating a missing value as not paid, since reading DBNull
        ''' throws.
        ''' </summary>
        Public Property Pagado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.PagadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagado' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.PagadoColumn) = value
            End Set
        End Property

        Public Property Cod_Proveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.Cod_ProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Proveedor' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.Cod_ProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Date read. IsFecha_PagoNull tells whether a payment date exists.
        ''' </summary>
        Public Property Fecha_Pago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.Fecha_PagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Pago' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.Fecha_PagoColumn) = value
            End Set
        End Property

        Public Property Cuenta_Bancaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.Cuenta_BancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Bancaria' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.Cuenta_BancariaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Boolean read, with the same three stored states as Pagado.
        ''' </summary>
        Public Property Devolucion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.DevolucionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Devolucion' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.DevolucionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded string read. An empty string is a stored value, distinct from DBNull.
        ''' </summary>
        Public Property Comentario_Devolucion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasC_Vtos.Comentario_DevolucionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Devolucion' in table 'FacturasC_Vtos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasC_Vtos.Comentario_DevolucionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Serie holds DBNull, for example on a row from NewFacturasC_VtosRow whose Serie
        ''' was never set.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.SerieColumn)
        End Function

        ''' <summary>
        ''' A row whose Serie or N_FRA is DBNull has no parent through the relation, so GetParentRow
        ''' returns Nothing for it.
        ''' </summary>
        Public Sub SetSerieNull()
            Me(Me.tableFacturasC_Vtos.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsN_FRANull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.N_FRAColumn)
        End Function

        ''' <summary>
        ''' Clears the numeric key half. In VB, assigning Nothing to the Decimal N_FRA stores 0
        ''' instead.
        ''' </summary>
        Public Sub SetN_FRANull()
            Me(Me.tableFacturasC_Vtos.N_FRAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsN_LineaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.N_LineaColumn)
        End Function

        Public Sub SetN_LineaNull()
            Me(Me.tableFacturasC_Vtos.N_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableFacturasC_Vtos.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests for DBNull. A stored 0 is a value and returns False.
        ''' </summary>
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableFacturasC_Vtos.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTransferenciaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.TransferenciaColumn)
        End Function

        Public Sub SetTransferenciaNull()
            Me(Me.tableFacturasC_Vtos.TransferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedio_De_PagoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.Medio_De_PagoColumn)
        End Function

        Public Sub SetMedio_De_PagoNull()
            Me(Me.tableFacturasC_Vtos.Medio_De_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc_MedioPagoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.Desc_MedioPagoColumn)
        End Function

        Public Sub SetDesc_MedioPagoNull()
            Me(Me.tableFacturasC_Vtos.Desc_MedioPagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_TransferenciaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.Num_TransferenciaColumn)
        End Function

        Public Sub SetNum_TransferenciaNull()
            Me(Me.tableFacturasC_Vtos.Num_TransferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes an unset flag from a stored False.
        ''' </summary>
        Public Function IsPagadoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.PagadoColumn)
        End Function

        Public Sub SetPagadoNull()
            Me(Me.tableFacturasC_Vtos.PagadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ProveedorNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.Cod_ProveedorColumn)
        End Function

        Public Sub SetCod_ProveedorNull()
            Me(Me.tableFacturasC_Vtos.Cod_ProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_PagoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.Fecha_PagoColumn)
        End Function

        Public Sub SetFecha_PagoNull()
            Me(Me.tableFacturasC_Vtos.Fecha_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_BancariaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.Cuenta_BancariaColumn)
        End Function

        Public Sub SetCuenta_BancariaNull()
            Me(Me.tableFacturasC_Vtos.Cuenta_BancariaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only for DBNull, not for a stored False.
        ''' </summary>
        Public Function IsDevolucionNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.DevolucionColumn)
        End Function

        Public Sub SetDevolucionNull()
            Me(Me.tableFacturasC_Vtos.DevolucionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_DevolucionNull() As Boolean
            Return Me.IsNull(Me.tableFacturasC_Vtos.Comentario_DevolucionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which IsComentario_DevolucionNull then reports as True.
        ''' </summary>
        Public Sub SetComentario_DevolucionNull()
            Me(Me.tableFacturasC_Vtos.Comentario_DevolucionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Read-only pair of typed payment row and action, passed to the four FacturasC_Vtos events.
    ''' </summary>
    Public Class FacturasC_VtosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasC_VtosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasC_VtosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasC_VtosRow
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

    Partial Public Class FacturasC_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasC_CabeceraRow)
        ''' <summary>
        ''' Column fields of the parent table. InitVars re-reads all 49 by name after Clone, and the
        ''' accessors below return them unchanged.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        Private columnN_FRA As Global.System.Data.DataColumn
        Private columnCod_Proveedor As Global.System.Data.DataColumn
        Private columnFecha_FRA_Prov As Global.System.Data.DataColumn
        Private columnFecha_Recepcion As Global.System.Data.DataColumn
        Private columnN_FRA_Proveedor As Global.System.Data.DataColumn
        Private columnForma_De_Pago As Global.System.Data.DataColumn
        Private columnTotal_Base As Global.System.Data.DataColumn
        Private columnTotal_IVA As Global.System.Data.DataColumn
        Private columnTotal_RE As Global.System.Data.DataColumn
        Private columnTotal_Factura As Global.System.Data.DataColumn
        Private columnImporte_Total As Global.System.Data.DataColumn
        Private columnDto_Por As Global.System.Data.DataColumn
        Private columnImporte_Dto As Global.System.Data.DataColumn
        Private columnDto_Por_PP As Global.System.Data.DataColumn
        Private columnImporte_Dto_PP As Global.System.Data.DataColumn
        Private columnFinanciacion_Por As Global.System.Data.DataColumn
        Private columnImporte_Financiacion As Global.System.Data.DataColumn
        Private columnBase_1 As Global.System.Data.DataColumn
        Private columnBase_2 As Global.System.Data.DataColumn
        Private columnBase_3 As Global.System.Data.DataColumn
        Private columnBase_4 As Global.System.Data.DataColumn
        Private columnBase_5 As Global.System.Data.DataColumn
        Private columnIVA_Por_1 As Global.System.Data.DataColumn
        Private columnIVA_Por_2 As Global.System.Data.DataColumn
        Private columnIVA_Por_3 As Global.System.Data.DataColumn
        Private columnIVA_Por_4 As Global.System.Data.DataColumn
        Private columnIVA_Por_5 As Global.System.Data.DataColumn
        Private columnCuota_1 As Global.System.Data.DataColumn
        Private columnCuota_2 As Global.System.Data.DataColumn
        Private columnCuota_3 As Global.System.Data.DataColumn
        Private columnCuota_4 As Global.System.Data.DataColumn
        Private columnCuota_5 As Global.System.Data.DataColumn
        Private columnRE_Por_1 As Global.System.Data.DataColumn
        Private columnRE_Por_2 As Global.System.Data.DataColumn
        Private columnRE_Por_3 As Global.System.Data.DataColumn
        Private columnRE_Por_4 As Global.System.Data.DataColumn
        Private columnRE_Por_5 As Global.System.Data.DataColumn
        Private columnRE_1 As Global.System.Data.DataColumn
        Private columnRE_2 As Global.System.Data.DataColumn
        Private columnRE_3 As Global.System.Data.DataColumn
        Private columnRE_4 As Global.System.Data.DataColumn
        Private columnRE_5 As Global.System.Data.DataColumn
        Private columnTraspa_Comunic As Global.System.Data.DataColumn
        Private columnFecha_Trasp_Com As Global.System.Data.DataColumn
        Private columnNombre_Proveedor As Global.System.Data.DataColumn
        Private columnFactura_Pagada As Global.System.Data.DataColumn
        Private columnImporte_Pendiente As Global.System.Data.DataColumn
        Private columnFechaModifTotales As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the table has the name the DataSet's InitVars
        ''' looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasC_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Takes another table's name and settings, copying case sensitivity, locale and namespace
        ''' only where they differ from its DataSet. It copies no columns or rows.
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
        ''' The parent key columns of both relations are this column and N_FRA, matched pairwise
        ''' with each child table's Serie and N_FRA.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Second parent key column. Child rows match when both halves are equal.
        ''' </summary>
        Public ReadOnly Property N_FRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_FRA
            End Get
        End Property

        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        Public ReadOnly Property Fecha_FRA_ProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_FRA_Prov
            End Get
        End Property

        Public ReadOnly Property Fecha_RecepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Recepcion
            End Get
        End Property

        ''' <summary>
        ''' The N_FRA_Proveedor column, kept separate from N_FRA. The relations do not use it.
        ''' </summary>
        Public ReadOnly Property N_FRA_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_FRA_Proveedor
            End Get
        End Property

        Public ReadOnly Property Forma_De_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_De_Pago
            End Get
        End Property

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
        ''' A stored total. No relation or expression here keeps it in step with the lines.
        ''' </summary>
        Public ReadOnly Property Total_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Factura
            End Get
        End Property

        ''' <summary>
        ''' Another stored amount, held apart from Total_Factura.
        ''' </summary>
        Public ReadOnly Property Importe_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Total
            End Get
        End Property

        Public ReadOnly Property Dto_PorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Por
            End Get
        End Property

        Public ReadOnly Property Importe_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Dto
            End Get
        End Property

        Public ReadOnly Property Dto_Por_PPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Por_PP
            End Get
        End Property

        Public ReadOnly Property Importe_Dto_PPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Dto_PP
            End Get
        End Property

        Public ReadOnly Property Financiacion_PorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinanciacion_Por
            End Get
        End Property

        Public ReadOnly Property Importe_FinanciacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Financiacion
            End Get
        End Property

        Public ReadOnly Property Base_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_1
            End Get
        End Property

        Public ReadOnly Property Base_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_2
            End Get
        End Property

        Public ReadOnly Property Base_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_3
            End Get
        End Property

        Public ReadOnly Property Base_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_4
            End Get
        End Property

        Public ReadOnly Property Base_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_5
            End Get
        End Property

        Public ReadOnly Property IVA_Por_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_1
            End Get
        End Property

        Public ReadOnly Property IVA_Por_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_2
            End Get
        End Property

        Public ReadOnly Property IVA_Por_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_3
            End Get
        End Property

        Public ReadOnly Property IVA_Por_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_4
            End Get
        End Property

        Public ReadOnly Property IVA_Por_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Por_5
            End Get
        End Property

        ''' <summary>
        ''' Cuota_1 to Cuota_5 are stored next to the Base and IVA_Por slots. This table does not
        ''' compute them from those slots.
        ''' </summary>
        Public ReadOnly Property Cuota_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuota_1
            End Get
        End Property

        Public ReadOnly Property Cuota_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuota_2
            End Get
        End Property

        Public ReadOnly Property Cuota_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuota_3
            End Get
        End Property

        Public ReadOnly Property Cuota_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuota_4
            End Get
        End Property

        Public ReadOnly Property Cuota_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuota_5
            End Get
        End Property

        Public ReadOnly Property RE_Por_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_1
            End Get
        End Property

        Public ReadOnly Property RE_Por_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_2
            End Get
        End Property

        Public ReadOnly Property RE_Por_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_3
            End Get
        End Property

        Public ReadOnly Property RE_Por_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_4
            End Get
        End Property

        Public ReadOnly Property RE_Por_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_Por_5
            End Get
        End Property

        ''' <summary>
        ''' RE_1 to RE_5 are stored amounts alongside the RE_Por slots.
        ''' </summary>
        Public ReadOnly Property RE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_1
            End Get
        End Property

        Public ReadOnly Property RE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_2
            End Get
        End Property

        Public ReadOnly Property RE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_3
            End Get
        End Property

        Public ReadOnly Property RE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_4
            End Get
        End Property

        Public ReadOnly Property RE_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRE_5
            End Get
        End Property

        ''' <summary>
        ''' Boolean flag with a companion date column, Fecha_Trasp_Com.
        ''' </summary>
        Public ReadOnly Property Traspa_ComunicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspa_Comunic
            End Get
        End Property

        Public ReadOnly Property Fecha_Trasp_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Trasp_Com
            End Get
        End Property

        Public ReadOnly Property Nombre_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Proveedor
            End Get
        End Property

        ''' <summary>
        ''' A stored flag. Payment rows' Pagado values are not rolled up into it here.
        ''' </summary>
        Public ReadOnly Property Factura_PagadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura_Pagada
            End Get
        End Property

        ''' <summary>
        ''' A stored amount. The Importe values of child payment rows are not summed into it here.
        ''' </summary>
        Public ReadOnly Property Importe_PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente
            End Get
        End Property

        ''' <summary>
        ''' Date column stored like the others, with no automatic update when totals change.
        ''' </summary>
        Public ReadOnly Property FechaModifTotalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaModifTotales
            End Get
        End Property

        ''' <summary>
        ''' Counts all entries in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at index. An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasC_CabeceraRow
            Get
                Return CType(Me.Rows(index),FacturasC_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised from the base row events. A handler here sees header rows only;
        ''' changes to child rows raise events on their own tables.
        ''' </summary>
        Public Event FacturasC_CabeceraRowChanging As FacturasC_CabeceraRowChangeEventHandler

        Public Event FacturasC_CabeceraRowChanged As FacturasC_CabeceraRowChangeEventHandler

        Public Event FacturasC_CabeceraRowDeleting As FacturasC_CabeceraRowChangeEventHandler

        Public Event FacturasC_CabeceraRowDeleted As FacturasC_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow and not already be in a table, or
        ''' ArgumentException is thrown.
        ''' </summary>
        Public Overloads Sub AddFacturasC_CabeceraRow(ByVal row As FacturasC_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes all 49 column values in order and fills the new row positionally through
        ''' ItemArray. A reordered parameter would write values into the wrong columns, or fail
        ''' conversion when the types differ.
        ''' </summary>
        Public Overloads Function AddFacturasC_CabeceraRow( _
                    ByVal Serie As String,  _
                    ByVal N_FRA As Decimal,  _
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Fecha_FRA_Prov As Date,  _
                    ByVal Fecha_Recepcion As Date,  _
                    ByVal N_FRA_Proveedor As String,  _
                    ByVal Forma_De_Pago As Decimal,  _
                    ByVal Total_Base As Decimal,  _
                    ByVal Total_IVA As Decimal,  _
                    ByVal Total_RE As Decimal,  _
                    ByVal Total_Factura As Decimal,  _
                    ByVal Importe_Total As Decimal,  _
                    ByVal Dto_Por As Decimal,  _
                    ByVal Importe_Dto As Decimal,  _
                    ByVal Dto_Por_PP As Decimal,  _
                    ByVal Importe_Dto_PP As Decimal,  _
                    ByVal Financiacion_Por As Decimal,  _
                    ByVal Importe_Financiacion As Decimal,  _
                    ByVal Base_1 As Decimal,  _
                    ByVal Base_2 As Decimal,  _
                    ByVal Base_3 As Decimal,  _
                    ByVal Base_4 As Decimal,  _
                    ByVal Base_5 As Decimal,  _
                    ByVal IVA_Por_1 As Decimal,  _
                    ByVal IVA_Por_2 As Decimal,  _
                    ByVal IVA_Por_3 As Decimal,  _
                    ByVal IVA_Por_4 As Decimal,  _
                    ByVal IVA_Por_5 As Decimal,  _
                    ByVal Cuota_1 As Decimal,  _
                    ByVal Cuota_2 As Decimal,  _
                    ByVal Cuota_3 As Decimal,  _
                    ByVal Cuota_4 As Decimal,  _
                    ByVal Cuota_5 As Decimal,  _
                    ByVal RE_Por_1 As Decimal,  _
                    ByVal RE_Por_2 As Decimal,  _
                    ByVal RE_Por_3 As Decimal,  _
                    ByVal RE_Por_4 As Decimal,  _
                    ByVal RE_Por_5 As Decimal,  _
                    ByVal RE_1 As Decimal,  _
                    ByVal RE_2 As Decimal,  _
                    ByVal RE_3 As Decimal,  _
                    ByVal RE_4 As Decimal,  _
                    ByVal RE_5 As Decimal,  _
                    ByVal Traspa_Comunic As Boolean,  _
                    ByVal Fecha_Trasp_Com As Date,  _
                    ByVal Nombre_Proveedor As String,  _
                    ByVal Factura_Pagada As Boolean,  _
                    ByVal Importe_Pendiente As Decimal,  _
                    ByVal FechaModifTotales As Date) As FacturasC_CabeceraRow
            Dim rowFacturasC_CabeceraRow As FacturasC_CabeceraRow = CType(Me.NewRow,FacturasC_CabeceraRow)
            ' ItemArray throws ArgumentException if it has more elements than the table has
            ' columns. A Nothing element leaves its column at the default, so passing Nothing for
            ' N_FRA_Proveedor or Nombre_Proveedor yields DBNull there.
            Dim columnValuesArray() As Object = New Object() {Serie, N_FRA, Cod_Proveedor, Fecha_FRA_Prov, Fecha_Recepcion, N_FRA_Proveedor, Forma_De_Pago, Total_Base, Total_IVA, Total_RE, Total_Factura, Importe_Total, Dto_Por, Importe_Dto, Dto_Por_PP, Importe_Dto_PP, Financiacion_Por, Importe_Financiacion, Base_1, Base_2, Base_3, Base_4, Base_5, IVA_Por_1, IVA_Por_2, IVA_Por_3, IVA_Por_4, IVA_Por_5, Cuota_1, Cuota_2, Cuota_3, Cuota_4, Cuota_5, RE_Por_1, RE_Por_2, RE_Por_3, RE_Por_4, RE_Por_5, RE_1, RE_2, RE_3, RE_4, RE_5, Traspa_Comunic, Fecha_Trasp_Com, Nombre_Proveedor, Factura_Pagada, Importe_Pendiente, FechaModifTotales}
            rowFacturasC_CabeceraRow.ItemArray = columnValuesArray
            ' Rows.Add raises the Changing and Changed events with action Add. Existing child rows
            ' with the same Serie and N_FRA become its children for navigation at once.
            Me.Rows.Add(rowFacturasC_CabeceraRow)
            Return rowFacturasC_CabeceraRow
        End Function

        ''' <summary>
        ''' The base clone makes the new table through CreateInstance. InitVars then rebinds all 49
        ''' column fields to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasC_CabeceraDataTable = CType(MyBase.Clone,FacturasC_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class keeps Clone and Copy typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasC_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Rebinds by name, so a column renamed in the schema but not here leaves that field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnN_FRA = MyBase.Columns("N_FRA")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnFecha_FRA_Prov = MyBase.Columns("Fecha_FRA_Prov")
            Me.columnFecha_Recepcion = MyBase.Columns("Fecha_Recepcion")
            Me.columnN_FRA_Proveedor = MyBase.Columns("N_FRA_Proveedor")
            Me.columnForma_De_Pago = MyBase.Columns("Forma_De_Pago")
            Me.columnTotal_Base = MyBase.Columns("Total_Base")
            Me.columnTotal_IVA = MyBase.Columns("Total_IVA")
            Me.columnTotal_RE = MyBase.Columns("Total_RE")
            Me.columnTotal_Factura = MyBase.Columns("Total_Factura")
            Me.columnImporte_Total = MyBase.Columns("Importe_Total")
            Me.columnDto_Por = MyBase.Columns("Dto_Por")
            Me.columnImporte_Dto = MyBase.Columns("Importe_Dto")
            Me.columnDto_Por_PP = MyBase.Columns("Dto_Por_PP")
            Me.columnImporte_Dto_PP = MyBase.Columns("Importe_Dto_PP")
            Me.columnFinanciacion_Por = MyBase.Columns("Financiacion_Por")
            Me.columnImporte_Financiacion = MyBase.Columns("Importe_Financiacion")
            Me.columnBase_1 = MyBase.Columns("Base_1")
            Me.columnBase_2 = MyBase.Columns("Base_2")
            Me.columnBase_3 = MyBase.Columns("Base_3")
            Me.columnBase_4 = MyBase.Columns("Base_4")
            Me.columnBase_5 = MyBase.Columns("Base_5")
            Me.columnIVA_Por_1 = MyBase.Columns("IVA_Por_1")
            Me.columnIVA_Por_2 = MyBase.Columns("IVA_Por_2")
            Me.columnIVA_Por_3 = MyBase.Columns("IVA_Por_3")
            Me.columnIVA_Por_4 = MyBase.Columns("IVA_Por_4")
            Me.columnIVA_Por_5 = MyBase.Columns("IVA_Por_5")
            Me.columnCuota_1 = MyBase.Columns("Cuota_1")
            Me.columnCuota_2 = MyBase.Columns("Cuota_2")
            Me.columnCuota_3 = MyBase.Columns("Cuota_3")
            Me.columnCuota_4 = MyBase.Columns("Cuota_4")
            Me.columnCuota_5 = MyBase.Columns("Cuota_5")
            Me.columnRE_Por_1 = MyBase.Columns("RE_Por_1")
            Me.columnRE_Por_2 = MyBase.Columns("RE_Por_2")
            Me.columnRE_Por_3 = MyBase.Columns("RE_Por_3")
            Me.columnRE_Por_4 = MyBase.Columns("RE_Por_4")
            Me.columnRE_Por_5 = MyBase.Columns("RE_Por_5")
            Me.columnRE_1 = MyBase.Columns("RE_1")
            Me.columnRE_2 = MyBase.Columns("RE_2")
            Me.columnRE_3 = MyBase.Columns("RE_3")
            Me.columnRE_4 = MyBase.Columns("RE_4")
            Me.columnRE_5 = MyBase.Columns("RE_5")
            Me.columnTraspa_Comunic = MyBase.Columns("Traspa_Comunic")
            Me.columnFecha_Trasp_Com = MyBase.Columns("Fecha_Trasp_Com")
            Me.columnNombre_Proveedor = MyBase.Columns("Nombre_Proveedor")
            Me.columnFactura_Pagada = MyBase.Columns("Factura_Pagada")
            Me.columnImporte_Pendiente = MyBase.Columns("Importe_Pendiente")
            Me.columnFechaModifTotales = MyBase.Columns("FechaModifTotales")
        End Sub
    End Class

    Partial Public Class FacturasC_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table used by every accessor below.
        ''' </summary>
        Private tableFacturasC_Cabecera As FacturasC_CabeceraDataTable

        ''' <summary>
        ''' The builder attaches the row before MyBase.New returns, so Table can be cast here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasC_Cabecera = CType(Me.Table,FacturasC_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' No Try wraps this cast, so DBNull throws InvalidCastException directly. Changing Serie
        ''' does not cascade: child lines and payment rows keep the old pair and drop out of
        ''' GetChildRows.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.SerieColumn),String)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second key half, and it does not cascade either. Rekeying a header from 15 to 16 leaves
        ''' children keyed 15 orphaned for navigation.
        ''' </summary>
        Public Property N_FRA() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.N_FRAColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.N_FRAColumn) = value
            End Set
        End Property

        Public Property Cod_Proveedor() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Cod_ProveedorColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Cod_ProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date read without a null guard. A DBNull value throws on read.
        ''' </summary>
        Public Property Fecha_FRA_Prov() As Date
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Fecha_FRA_ProvColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Fecha_FRA_ProvColumn) = value
            End Set
        End Property

        Public Property Fecha_Recepcion() As Date
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Fecha_RecepcionColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Fecha_RecepcionColumn) = value
            End Set
        End Property

        Public Property N_FRA_Proveedor() As String
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.N_FRA_ProveedorColumn),String)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.N_FRA_ProveedorColumn) = value
            End Set
        End Property

        Public Property Forma_De_Pago() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Forma_De_PagoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Forma_De_PagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored value, read and written as is. Changing Base_1 to Base_5 does not update it.
        ''' </summary>
        Public Property Total_Base() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Total_BaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Total_BaseColumn) = value
            End Set
        End Property

        Public Property Total_IVA() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Total_IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Total_IVAColumn) = value
            End Set
        End Property

        Public Property Total_RE() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Total_REColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Total_REColumn) = value
            End Set
        End Property

        Public Property Total_Factura() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Total_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Total_FacturaColumn) = value
            End Set
        End Property

        Public Property Importe_Total() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Importe_TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Importe_TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A percentage stored next to the amount Importe_Dto. This row does not derive one from
        ''' the other.
        ''' </summary>
        Public Property Dto_Por() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Dto_PorColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Dto_PorColumn) = value
            End Set
        End Property

        Public Property Importe_Dto() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Importe_DtoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Importe_DtoColumn) = value
            End Set
        End Property

        Public Property Dto_Por_PP() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Dto_Por_PPColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Dto_Por_PPColumn) = value
            End Set
        End Property

        Public Property Importe_Dto_PP() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Importe_Dto_PPColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Importe_Dto_PPColumn) = value
            End Set
        End Property

        Public Property Financiacion_Por() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Financiacion_PorColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Financiacion_PorColumn) = value
            End Set
        End Property

        Public Property Importe_Financiacion() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Importe_FinanciacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Importe_FinanciacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of five base slots, each read and written on its own.
        ''' </summary>
        Public Property Base_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Base_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Base_1Column) = value
            End Set
        End Property

        Public Property Base_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Base_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Base_2Column) = value
            End Set
        End Property

        Public Property Base_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Base_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Base_3Column) = value
            End Set
        End Property

        Public Property Base_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Base_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Base_4Column) = value
            End Set
        End Property

        Public Property Base_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Base_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Base_5Column) = value
            End Set
        End Property

        Public Property IVA_Por_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.IVA_Por_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.IVA_Por_1Column) = value
            End Set
        End Property

        Public Property IVA_Por_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.IVA_Por_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.IVA_Por_2Column) = value
            End Set
        End Property

        Public Property IVA_Por_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.IVA_Por_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.IVA_Por_3Column) = value
            End Set
        End Property

        Public Property IVA_Por_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.IVA_Por_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.IVA_Por_4Column) = value
            End Set
        End Property

        Public Property IVA_Por_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.IVA_Por_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.IVA_Por_5Column) = value
            End Set
        End Property

        Public Property Cuota_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Cuota_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Cuota_1Column) = value
            End Set
        End Property

        Public Property Cuota_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Cuota_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Cuota_2Column) = value
            End Set
        End Property

        Public Property Cuota_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Cuota_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Cuota_3Column) = value
            End Set
        End Property

        Public Property Cuota_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Cuota_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Cuota_4Column) = value
            End Set
        End Property

        Public Property Cuota_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Cuota_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Cuota_5Column) = value
            End Set
        End Property

        Public Property RE_Por_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_Por_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_Por_1Column) = value
            End Set
        End Property

        Public Property RE_Por_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_Por_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_Por_2Column) = value
            End Set
        End Property

        Public Property RE_Por_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_Por_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_Por_3Column) = value
            End Set
        End Property

        Public Property RE_Por_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_Por_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_Por_4Column) = value
            End Set
        End Property

        Public Property RE_Por_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_Por_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_Por_5Column) = value
            End Set
        End Property

        Public Property RE_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_1Column) = value
            End Set
        End Property

        Public Property RE_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_2Column) = value
            End Set
        End Property

        Public Property RE_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_3Column) = value
            End Set
        End Property

        Public Property RE_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_4Column) = value
            End Set
        End Property

        Public Property RE_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.RE_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.RE_5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read with no null guard, so DBNull throws InvalidCastException.
        ''' </summary>
        Public Property Traspa_Comunic() As Boolean
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Traspa_ComunicColumn),Boolean)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Traspa_ComunicColumn) = value
            End Set
        End Property

        Public Property Fecha_Trasp_Com() As Date
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Fecha_Trasp_ComColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Fecha_Trasp_ComColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A stored name, kept in the header itself rather than looked up through Cod_Proveedor.
        ''' </summary>
        Public Property Nombre_Proveedor() As String
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Nombre_ProveedorColumn),String)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Nombre_ProveedorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Boolean. Setting it does not touch the child payment rows.
        ''' </summary>
        Public Property Factura_Pagada() As Boolean
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Factura_PagadaColumn),Boolean)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Factura_PagadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Decimal read. It holds whatever was last assigned or loaded.
        ''' </summary>
        Public Property Importe_Pendiente() As Decimal
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.Importe_PendienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.Importe_PendienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Date read, so DBNull throws InvalidCastException.
        ''' </summary>
        Public Property FechaModifTotales() As Date
            Get
                Return CType(Me(Me.tableFacturasC_Cabecera.FechaModifTotalesColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasC_Cabecera.FechaModifTotalesColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Read-only pair of typed header row and action, passed to the four FacturasC_Cabecera events.
    ''' </summary>
    Public Class FacturasC_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasC_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasC_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasC_CabeceraRow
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

    ''' <summary>
    ''' Handler shape for the VistaTransferenciasCompras events: sender is the table, and e carries
    ''' the typed row and the action.
    ''' </summary>
    Public Delegate Sub VistaTransferenciasComprasRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaTransferenciasComprasRowChangeEvent)

    Partial Public Class VistaTransferenciasComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaTransferenciasComprasRow)
        ''' <summary>
        ''' Column fields set by InitClass and re-read by name in InitVars after Clone. Several
        ''' names repeat columns of FacturasC_Vtos, but they are independent columns of this table.
        ''' </summary>
        Private columnFecha_FRA_Prov As Global.System.Data.DataColumn
        Private columnCod_Proveedor As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn
        Private columnInicio_Cta_IBAN As Global.System.Data.DataColumn
        Private columnCuenta_Corriente As Global.System.Data.DataColumn
        Private columnSerie As Global.System.Data.DataColumn
        Private columnN_FRA As Global.System.Data.DataColumn
        Private columnN_Linea As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnImporte As Global.System.Data.DataColumn
        Private columnTransferencia As Global.System.Data.DataColumn
        Private columnMedio_De_Pago As Global.System.Data.DataColumn
        Private columnDesc_MedioPago As Global.System.Data.DataColumn
        Private columnNum_Transferencia As Global.System.Data.DataColumn
        Private columnPagado As Global.System.Data.DataColumn
        Private columnFecha_Pago As Global.System.Data.DataColumn
        Private columnSeleccion As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass so the DataSet's InitVars finds this table by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaTransferenciasCompras"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies another table's name and settings where they differ from its DataSet.
        ''' table.DataSet must not be Nothing.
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
        ''' Date column that exists here and in the header table, but this table is not related to
        ''' the header.
        ''' </summary>
        Public ReadOnly Property Fecha_FRA_ProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_FRA_Prov
            End Get
        End Property

        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        ''' <summary>
        ''' String column kept apart from Cuenta_Corriente. Nothing here joins the two strings.
        ''' </summary>
        Public ReadOnly Property Inicio_Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_IBAN
            End Get
        End Property

        Public ReadOnly Property Cuenta_CorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Corriente
            End Get
        End Property

        ''' <summary>
        ''' Serie and N_FRA here are plain columns. No relation uses them, so matching to headers
        ''' has to be done by the caller.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property N_FRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_FRA
            End Get
        End Property

        Public ReadOnly Property N_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Linea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferencia
            End Get
        End Property

        Public ReadOnly Property Medio_De_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_De_Pago
            End Get
        End Property

        Public ReadOnly Property Desc_MedioPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_MedioPago
            End Get
        End Property

        Public ReadOnly Property Num_TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Transferencia
            End Get
        End Property

        Public ReadOnly Property PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagado
            End Get
        End Property

        Public ReadOnly Property Fecha_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Pago
            End Get
        End Property

        ''' <summary>
        ''' Boolean column present only in this table among the four, with the usual DBNull
        ''' possibility.
        ''' </summary>
        Public ReadOnly Property SeleccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeleccion
            End Get
        End Property

        ''' <summary>
        ''' Counts all entries in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at index. An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaTransferenciasComprasRow
            Get
                Return CType(Me.Rows(index),VistaTransferenciasComprasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised from the base row events, each after its untyped counterpart.
        ''' </summary>
        Public Event VistaTransferenciasComprasRowChanging As VistaTransferenciasComprasRowChangeEventHandler

        Public Event VistaTransferenciasComprasRowChanged As VistaTransferenciasComprasRowChangeEventHandler

        Public Event VistaTransferenciasComprasRowDeleting As VistaTransferenciasComprasRowChangeEventHandler

        Public Event VistaTransferenciasComprasRowDeleted As VistaTransferenciasComprasRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow and not already be in a table, or
        ''' ArgumentException is thrown.
        ''' </summary>
        Public Overloads Sub AddVistaTransferenciasComprasRow(ByVal row As VistaTransferenciasComprasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills seventeen columns positionally, in the order of the parameters and of the
        ''' Columns.Add calls in InitClass. Example: Seleccion is the last value, so
        ''' AddVistaTransferenciasComprasRow(..., False) stores Seleccion False. Nothing string
        ''' values are skipped and leave DBNull.
        ''' </summary>
        Public Overloads Function AddVistaTransferenciasComprasRow(ByVal Fecha_FRA_Prov As Date, ByVal Cod_Proveedor As Decimal, ByVal Nombre As String, ByVal Inicio_Cta_IBAN As String, ByVal Cuenta_Corriente As String, ByVal Serie As String, ByVal N_FRA As Decimal, ByVal N_Linea As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Transferencia As Boolean, ByVal Medio_De_Pago As Decimal, ByVal Desc_MedioPago As String, ByVal Num_Transferencia As Decimal, ByVal Pagado As Boolean, ByVal Fecha_Pago As Date, ByVal Seleccion As Boolean) As VistaTransferenciasComprasRow
            Dim rowVistaTransferenciasComprasRow As VistaTransferenciasComprasRow = CType(Me.NewRow,VistaTransferenciasComprasRow)
            Dim columnValuesArray() As Object = New Object() {Fecha_FRA_Prov, Cod_Proveedor, Nombre, Inicio_Cta_IBAN, Cuenta_Corriente, Serie, N_FRA, N_Linea, Fecha, Importe, Transferencia, Medio_De_Pago, Desc_MedioPago, Num_Transferencia, Pagado, Fecha_Pago, Seleccion}
            rowVistaTransferenciasComprasRow.ItemArray = columnValuesArray
            ' Rows.Add raises the Changing and Changed events with action Add. Without a relation,
            ' no parent lookup takes place.
            Me.Rows.Add(rowVistaTransferenciasComprasRow)
            Return rowVistaTransferenciasComprasRow
        End Function

        ''' <summary>
        ''' The base clone goes through CreateInstance, and InitVars rebinds the seventeen column
        ''' fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaTransferenciasComprasDataTable = CType(MyBase.Clone,VistaTransferenciasComprasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class keeps Clone and Copy typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaTransferenciasComprasDataTable()
        End Function

        ''' <summary>
        ''' Rebinds by name. A missing column leaves its field Nothing, and the matching row
        ''' property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha_FRA_Prov = MyBase.Columns("Fecha_FRA_Prov")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnInicio_Cta_IBAN = MyBase.Columns("Inicio_Cta_IBAN")
            Me.columnCuenta_Corriente = MyBase.Columns("Cuenta_Corriente")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnN_FRA = MyBase.Columns("N_FRA")
            Me.columnN_Linea = MyBase.Columns("N_Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnTransferencia = MyBase.Columns("Transferencia")
            Me.columnMedio_De_Pago = MyBase.Columns("Medio_De_Pago")
            Me.columnDesc_MedioPago = MyBase.Columns("Desc_MedioPago")
            Me.columnNum_Transferencia = MyBase.Columns("Num_Transferencia")
            Me.columnPagado = MyBase.Columns("Pagado")
            Me.columnFecha_Pago = MyBase.Columns("Fecha_Pago")
            Me.columnSeleccion = MyBase.Columns("Seleccion")
        End Sub

        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray positions. Columns have no
        ''' expression and default AllowDBNull, so any value may be DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha_FRA_Prov = New Global.System.Data.DataColumn("Fecha_FRA_Prov", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_FRA_Prov)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnInicio_Cta_IBAN = New Global.System.Data.DataColumn("Inicio_Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicio_Cta_IBAN)
            Me.columnCuenta_Corriente = New Global.System.Data.DataColumn("Cuenta_Corriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Corriente)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnN_FRA = New Global.System.Data.DataColumn("N_FRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_FRA)
            Me.columnN_Linea = New Global.System.Data.DataColumn("N_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Linea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnTransferencia = New Global.System.Data.DataColumn("Transferencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferencia)
            Me.columnMedio_De_Pago = New Global.System.Data.DataColumn("Medio_De_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedio_De_Pago)
            Me.columnDesc_MedioPago = New Global.System.Data.DataColumn("Desc_MedioPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_MedioPago)
            Me.columnNum_Transferencia = New Global.System.Data.DataColumn("Num_Transferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transferencia)
            Me.columnPagado = New Global.System.Data.DataColumn("Pagado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagado)
            Me.columnFecha_Pago = New Global.System.Data.DataColumn("Fecha_Pago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pago)
            ' Added last, so it is the seventeenth ItemArray position.
            Me.columnSeleccion = New Global.System.Data.DataColumn("Seleccion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeleccion)
        End Sub

        ''' <summary>
        ''' Returns a detached row holding only defaults. It is not in Rows until added.
        ''' </summary>
        Public Function NewVistaTransferenciasComprasRow() As VistaTransferenciasComprasRow
            Return CType(Me.NewRow,VistaTransferenciasComprasRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a VistaTransferenciasComprasRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaTransferenciasComprasRow(builder)
        End Function

        ''' <summary>
        ''' Lets base-class row arrays, such as Select results, be typed arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaTransferenciasComprasRow)
        End Function

        ''' <summary>
        ''' The base event first, then the typed event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaTransferenciasComprasRowChanged(Me, New VistaTransferenciasComprasRowChangeEvent(CType(e.Row,VistaTransferenciasComprasRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from a handler propagates to the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaTransferenciasComprasRowChanging(Me, New VistaTransferenciasComprasRowChangeEvent(CType(e.Row,VistaTransferenciasComprasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows that were loaded or accepted are Deleted here, so only their Original values can be
        ''' read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaTransferenciasComprasRowDeleted(Me, New VistaTransferenciasComprasRowChangeEvent(CType(e.Row,VistaTransferenciasComprasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaTransferenciasComprasRowDeleting(Me, New VistaTransferenciasComprasRowChangeEvent(CType(e.Row,VistaTransferenciasComprasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deletes and accepts the removal at once. A row that is not in this table throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Sub RemoveVistaTransferenciasComprasRow(ByVal row As VistaTransferenciasComprasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaTransferenciasComprasRow
        Inherits Global.System.Data.DataRow
        Private tableVistaTransferenciasCompras As VistaTransferenciasComprasDataTable

        ''' <summary>
        ''' Caches the typed table that the builder has already attached.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaTransferenciasCompras = CType(Me.Table,VistaTransferenciasComprasDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column, so check IsFecha_FRA_ProvNull first.
        ''' </summary>
        Public Property Fecha_FRA_Prov() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.Fecha_FRA_ProvColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_FRA_Prov' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.Fecha_FRA_ProvColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the date column holds DBNull.
        ''' </summary>
        Public Function IsFecha_FRA_ProvNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.Fecha_FRA_ProvColumn)
        End Function

        ''' <summary>
        ''' Clears the date. In VB, assigning Nothing to the Date property stores 1/1/0001 instead.
        ''' </summary>
        Public Sub SetFecha_FRA_ProvNull()
            Me(Me.tableVistaTransferenciasCompras.Fecha_FRA_ProvColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guarded Decimal read. In VB, assigning Nothing stores 0, not DBNull.
        ''' </summary>
        Public Property Cod_Proveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.Cod_ProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Proveedor' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.Cod_ProveedorColumn) = value
            End Set
        End Property

        Public Function IsCod_ProveedorNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.Cod_ProveedorColumn)
        End Function

        Public Sub SetCod_ProveedorNull()
            Me(Me.tableVistaTransferenciasCompras.Cod_ProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.NombreColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableVistaTransferenciasCompras.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guarded string read. An empty string is a stored value, distinct from DBNull.
        ''' </summary>
        Public Property Inicio_Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.Inicio_Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_IBAN' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Function IsInicio_Cta_IBANNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.Inicio_Cta_IBANColumn)
        End Function

        Public Sub SetInicio_Cta_IBANNull()
            Me(Me.tableVistaTransferenciasCompras.Inicio_Cta_IBANColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guarded like the other strings. Use IsCuenta_CorrienteNull to tell an absent account
        ''' from an empty one.
        ''' </summary>
        Public Property Cuenta_Corriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.Cuenta_CorrienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Corriente' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        Public Function IsCuenta_CorrienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.Cuenta_CorrienteColumn)
        End Function

        Public Sub SetCuenta_CorrienteNull()
            Me(Me.tableVistaTransferenciasCompras.Cuenta_CorrienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guarded read of a column that no relation uses.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.SerieColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableVistaTransferenciasCompras.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property N_FRA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.N_FRAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_FRA' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.N_FRAColumn) = value
            End Set
        End Property

        Public Function IsN_FRANull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.N_FRAColumn)
        End Function

        Public Sub SetN_FRANull()
            Me(Me.tableVistaTransferenciasCompras.N_FRAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property N_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.N_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Linea' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.N_LineaColumn) = value
            End Set
        End Property

        Public Function IsN_LineaNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.N_LineaColumn)
        End Function

        Public Sub SetN_LineaNull()
            Me(Me.tableVistaTransferenciasCompras.N_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableVistaTransferenciasCompras.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guarded Decimal read of the amount.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.ImporteColumn) = value
            End Set
        End Property

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableVistaTransferenciasCompras.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Boolean that can also be DBNull. The getter throws on DBNull instead of returning False.
        ''' </summary>
        Public Property Transferencia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.TransferenciaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transferencia' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.TransferenciaColumn) = value
            End Set
        End Property

        Public Function IsTransferenciaNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.TransferenciaColumn)
        End Function

        Public Sub SetTransferenciaNull()
            Me(Me.tableVistaTransferenciasCompras.TransferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Medio_De_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.Medio_De_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medio_De_Pago' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.Medio_De_PagoColumn) = value
            End Set
        End Property

        Public Function IsMedio_De_PagoNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.Medio_De_PagoColumn)
        End Function

        Public Sub SetMedio_De_PagoNull()
            Me(Me.tableVistaTransferenciasCompras.Medio_De_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Desc_MedioPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.Desc_MedioPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_MedioPago' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.Desc_MedioPagoColumn) = value
            End Set
        End Property

        Public Function IsDesc_MedioPagoNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.Desc_MedioPagoColumn)
        End Function

        Public Sub SetDesc_MedioPagoNull()
            Me(Me.tableVistaTransferenciasCompras.Desc_MedioPagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Num_Transferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.Num_TransferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Transferencia' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.Num_TransferenciaColumn) = value
            End Set
        End Property

        Public Function IsNum_TransferenciaNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.Num_TransferenciaColumn)
        End Function

        Public Sub SetNum_TransferenciaNull()
            Me(Me.tableVistaTransferenciasCompras.Num_TransferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check IsPagadoNull before treating a missing value as not paid.
        ''' </summary>
        Public Property Pagado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.PagadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagado' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.PagadoColumn) = value
            End Set
        End Property

        Public Function IsPagadoNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.PagadoColumn)
        End Function

        Public Sub SetPagadoNull()
            Me(Me.tableVistaTransferenciasCompras.PagadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha_Pago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.Fecha_PagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Pago' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.Fecha_PagoColumn) = value
            End Set
        End Property

        Public Function IsFecha_PagoNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.Fecha_PagoColumn)
        End Function

        Public Sub SetFecha_PagoNull()
            Me(Me.tableVistaTransferenciasCompras.Fecha_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guarded Boolean read. A row built from NewVistaTransferenciasComprasRow with Seleccion
        ''' never set holds DBNull and throws here.
        ''' </summary>
        Public Property Seleccion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaTransferenciasCompras.SeleccionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seleccion' in table 'VistaTransferenciasCompras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaTransferenciasCompras.SeleccionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True only for DBNull, never for a stored False.
        ''' </summary>
        Public Function IsSeleccionNull() As Boolean
            Return Me.IsNull(Me.tableVistaTransferenciasCompras.SeleccionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which differs from setting Seleccion to False.
        ''' </summary>
        Public Sub SetSeleccionNull()
            Me(Me.tableVistaTransferenciasCompras.SeleccionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Carries the typed view row and its action, fixed at construction.
    ''' </summary>
    Public Class VistaTransferenciasComprasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As VistaTransferenciasComprasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaTransferenciasComprasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaTransferenciasComprasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' For example, Add when a row joins the table, Change from a setter, or Delete from a
        ''' removal.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
