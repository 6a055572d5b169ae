Option Strict Off
Option Explicit On

'Members of the typed DataSet DsAlbaranesGestion that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsAlbaranesGestion
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the header table, the same object the base Tables collection holds under the
    ''' name "AlbaranesVenta_Cabecera". InitClass creates and registers it, and InitVars reads it
    ''' back by name after a clone. The header relation takes its Serie and Num_Albaran parent
    ''' columns from this field, so the field must be set before that relation is built.
    ''' </summary>
    Private tableAlbaranesVenta_Cabecera As AlbaranesVenta_CabeceraDataTable
    ''' <summary>
    ''' Handle on the lines table. It is the only table on both sides of a relation: child of the
    ''' header relation and parent of the stock sub-line relation.
    ''' </summary>
    Private tableAlbaranesVenta_Lineas As AlbaranesVenta_LineasDataTable
    ''' <summary>
    ''' Handle on VistaConsumosGestion. No relation in InitClass touches it, so its rows stand alone
    ''' in the dataset.
    ''' </summary>
    Private tableVistaConsumosGestion As VistaConsumosGestionDataTable
    ''' <summary>
    ''' Handle on VistaPlusAlbaranesPorCliente. All sixteen of its columns are typed as Object, so
    ''' its row properties return raw values, DBNull included.
    ''' </summary>
    Private tableVistaPlusAlbaranesPorCliente As VistaPlusAlbaranesPorClienteDataTable
    ''' <summary>
    ''' Handle on the stock sub-line table, the child end of the three-column relation from the
    ''' lines table.
    ''' </summary>
    Private tableAlbaranesVenta_SubLineas_Stock As AlbaranesVenta_SubLineas_StockDataTable

    ''' <summary>
    ''' Handle on VistaAlbaranesVentaTraspaso, which takes part in no relation.
    ''' </summary>
    Private tableVistaAlbaranesVentaTraspaso As VistaAlbaranesVentaTraspasoDataTable
    ''' <summary>
    ''' Handle on the TyC sub-line table. InitVars looks it up under the spelling "Sublineas" with a
    ''' lower-case l, which differs from the stock sub-line table's "SubLineas".
    ''' </summary>
    Private tableAlbaranesVenta_Sublineas_TyC As AlbaranesVenta_Sublineas_TyCDataTable

    ''' <summary>
    ''' Builds an empty dataset with the full schema: seven tables and two relations, all created by
    ''' InitClass. The tables start with no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit marks the dataset as initializing while tables and relations are added, and
        ' EndInit closes that phase once InitClass returns.
        Me.BeginInit
        ' InitClass runs only on construction. Clone does not call it again and rebinds fields
        ' through InitVars instead.
        Me.InitClass
        ' Closes the initialization phase opened by BeginInit.
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed entry point to the header table. It returns the cached field, not a lookup in Tables,
    ''' so it is only correct while InitClass or InitVars keeps the two in step. Browsable(false)
    ''' keeps it out of property grids. Content visibility makes the designer serialize the table's
    ''' contents instead of assigning this read-only property.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesVenta_Cabecera() As AlbaranesVenta_CabeceraDataTable
        Get
            Return Me.tableAlbaranesVenta_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Lines table accessor. Its rows are children of header rows through the Serie/Num_Albaran
    ''' relation and parents of stock sub-lines through Serie/Num_Albaran/Linea, so GetChildRows and
    ''' GetParentRow work across it in both directions.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesVenta_Lineas() As AlbaranesVenta_LineasDataTable
        Get
            Return Me.tableAlbaranesVenta_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Accessor for VistaConsumosGestion. No relation links it to the headers or lines, so matching
    ''' its Serie, Num_Albaran and Linea values to them has to be done by comparing the values
    ''' directly.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaConsumosGestion() As VistaConsumosGestionDataTable
        Get
            Return Me.tableVistaConsumosGestion
        End Get
    End Property

    ''' <summary>
    ''' Accessor for VistaPlusAlbaranesPorCliente. Every column is Object-typed, so values keep
    ''' whatever runtime type they were stored with and callers must convert them themselves.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaPlusAlbaranesPorCliente() As VistaPlusAlbaranesPorClienteDataTable
        Get
            Return Me.tableVistaPlusAlbaranesPorCliente
        End Get
    End Property

    ''' <summary>
    ''' Accessor for the stock sub-line table. A sub-line reaches its line through GetParentRow with
    ''' the second relation. An orphan sub-line is allowed because that relation creates no
    ''' constraint, and GetParentRow then returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesVenta_SubLineas_Stock() As AlbaranesVenta_SubLineas_StockDataTable
        Get
            Return Me.tableAlbaranesVenta_SubLineas_Stock
        End Get
    End Property

    ''' <summary>
    ''' Accessor for the TyC sub-line table. It carries Serie, Num_Albaran and Linea like the stock
    ''' sub-lines, but no DataRelation joins it to the lines table, so GetChildRows on a line cannot
    ''' reach it.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlbaranesVenta_Sublineas_TyC() As AlbaranesVenta_Sublineas_TyCDataTable
        Get
            Return Me.tableAlbaranesVenta_Sublineas_TyC
        End Get
    End Property

    ''' <summary>
    ''' Accessor for VistaAlbaranesVentaTraspaso. It is Nothing only after InitVars runs on a
    ''' dataset that has no table of that name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaAlbaranesVentaTraspaso() As VistaAlbaranesVentaTraspasoDataTable
        Get
            Return Me.tableVistaAlbaranesVentaTraspaso
        End Get
    End Property

    ''' <summary>
    ''' Returns an empty copy with the same schema. The base DataSet.Clone copies tables, columns
    ''' and relations but no rows. The copy's typed fields are then rebound so its accessors refer
    ''' to its own tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The CType succeeds because the base clone is created as the same runtime type as this
        ' dataset.
        Dim cln As DsAlbaranesGestion = CType(MyBase.Clone,DsAlbaranesGestion)
        ' Re-reads every table field from the copy's own Tables collection by name. Through the
        ' default True argument it also rebinds each table's column fields, so the typed accessors
        ' of the copy match the tables the base clone actually built.
        cln.InitVars
        ' SchemaSerializationMode is copied explicitly, so a caller that changed it on this
        ' instance gets the same mode on the copy instead of the IncludeSchema value set in
        ' InitClass.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' The copy is independent: rows added to it do not appear in this dataset.
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True), which rebinds both the table fields and each table's column
    ''' fields. Clone relies on this overload.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' Passing True asks each found table to rebind its columns as well.
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Points each typed table field at the table of the same name in the base Tables collection.
    ''' With initTable True it also asks each found table to rebind its own column fields; with
    ''' False only the table references change. The tables are handled one by one, in the order
    ''' InitClass creates them.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The name lookup returns Nothing when no table has that name, and CType of Nothing gives
        ' Nothing. A table that exists under this name but is not the typed class makes CType
        ' throw InvalidCastException instead.
        Me.tableAlbaranesVenta_Cabecera = CType(MyBase.Tables("AlbaranesVenta_Cabecera"),AlbaranesVenta_CabeceraDataTable)
        ' Only the column rebinding depends on initTable; the table field above is reassigned
        ' either way.
        If (initTable = true) Then
            ' Guards the column rebinding when the lookup found nothing. A dataset without this
            ' table leaves the field Nothing instead of failing here, and the accessor property
            ' then returns Nothing.
            If (Not (Me.tableAlbaranesVenta_Cabecera) Is Nothing) Then
                ' Refreshes the column fields that the header row properties index with.
                Me.tableAlbaranesVenta_Cabecera.InitVars
            End If
        End If
        ' Same lookup for the lines table. Its column fields must be current before any row
        ' property uses LineaColumn or the other cached columns.
        Me.tableAlbaranesVenta_Lineas = CType(MyBase.Tables("AlbaranesVenta_Lineas"),AlbaranesVenta_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlbaranesVenta_Lineas) Is Nothing) Then
                ' Rebinds the 51 cached column fields of the lines table by name.
                Me.tableAlbaranesVenta_Lineas.InitVars
            End If
        End If
        ' Lookup for VistaConsumosGestion under its exact table name.
        Me.tableVistaConsumosGestion = CType(MyBase.Tables("VistaConsumosGestion"),VistaConsumosGestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaConsumosGestion) Is Nothing) Then
                Me.tableVistaConsumosGestion.InitVars
            End If
        End If
        ' Lookup for VistaPlusAlbaranesPorCliente; its InitVars rebinds 16 column fields.
        Me.tableVistaPlusAlbaranesPorCliente = CType(MyBase.Tables("VistaPlusAlbaranesPorCliente"),VistaPlusAlbaranesPorClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaPlusAlbaranesPorCliente) Is Nothing) Then
                Me.tableVistaPlusAlbaranesPorCliente.InitVars
            End If
        End If
        ' Lookup for the stock sub-line table, spelled "SubLineas" with a capital L as its
        ' constructor sets it.
        Me.tableAlbaranesVenta_SubLineas_Stock = CType(MyBase.Tables("AlbaranesVenta_SubLineas_Stock"),AlbaranesVenta_SubLineas_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlbaranesVenta_SubLineas_Stock) Is Nothing) Then
                Me.tableAlbaranesVenta_SubLineas_Stock.InitVars
            End If
        End If
        ' Lookup for the TyC sub-line table, spelled "Sublineas" with a lower-case l as its
        ' constructor sets it. The two spellings name different tables.
        Me.tableAlbaranesVenta_Sublineas_TyC = CType(MyBase.Tables("AlbaranesVenta_Sublineas_TyC"),AlbaranesVenta_Sublineas_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlbaranesVenta_Sublineas_TyC) Is Nothing) Then
                Me.tableAlbaranesVenta_Sublineas_TyC.InitVars
            End If
        End If
        ' Lookup for VistaAlbaranesVentaTraspaso, the last table InitClass adds.
        Me.tableVistaAlbaranesVentaTraspaso = CType(MyBase.Tables("VistaAlbaranesVentaTraspaso"),VistaAlbaranesVentaTraspasoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaAlbaranesVentaTraspaso) Is Nothing) Then
                ' Rebinds the ten column fields of the traspaso table, the last step of InitVars.
                Me.tableVistaAlbaranesVentaTraspaso.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Creates the schema on first construction: dataset-level XML settings, then the seven tables
    ''' in a fixed order, then the two relations. The relations come last because they read key
    ''' columns through table fields assigned just above. Built any earlier, they would find those
    ''' fields still Nothing.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the dataset is written as XML.
        Me.DataSetName = "DsAlbaranesGestion"
        ' An empty Prefix writes elements without a namespace prefix.
        Me.Prefix = ""
        ' Namespace used for the XML and schema output. The tables' copy constructors compare a
        ' source table's Namespace with its dataset's to decide whether to carry it over.
        Me.Namespace = "http://tempuri.org/DsAlbaranesGestion.xsd"
        ' With EnforceConstraints True, any unique or foreign-key constraints the tables carry are
        ' checked as rows change. The two relations below create none, so they add nothing to
        ' check.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the schema together with the data when the dataset is serialized,
        ' so the receiving side can rebuild the typed tables.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table constructor sets its own TableName, the name InitVars later uses to find the
        ' table again.
        Me.tableAlbaranesVenta_Cabecera = New AlbaranesVenta_CabeceraDataTable()
        ' Registering the table makes it part of the dataset. Adding a second table with the same
        ' name throws DuplicateNameException, so the seven names must stay distinct.
        MyBase.Tables.Add(Me.tableAlbaranesVenta_Cabecera)
        Me.tableAlbaranesVenta_Lineas = New AlbaranesVenta_LineasDataTable()
        MyBase.Tables.Add(Me.tableAlbaranesVenta_Lineas)
        Me.tableVistaConsumosGestion = New VistaConsumosGestionDataTable()
        MyBase.Tables.Add(Me.tableVistaConsumosGestion)
        Me.tableVistaPlusAlbaranesPorCliente = New VistaPlusAlbaranesPorClienteDataTable()
        MyBase.Tables.Add(Me.tableVistaPlusAlbaranesPorCliente)
        ' The stock sub-line table must be registered before the relation below that reads its
        ' Serie, Num_Albaran and Linea columns.
        Me.tableAlbaranesVenta_SubLineas_Stock = New AlbaranesVenta_SubLineas_StockDataTable()
        MyBase.Tables.Add(Me.tableAlbaranesVenta_SubLineas_Stock)
        ' The TyC sub-line table is registered, but neither relation uses it.
        Me.tableAlbaranesVenta_Sublineas_TyC = New AlbaranesVenta_Sublineas_TyCDataTable()
        MyBase.Tables.Add(Me.tableAlbaranesVenta_Sublineas_TyC)
        Me.tableVistaAlbaranesVentaTraspaso = New VistaAlbaranesVentaTraspasoDataTable()
        ' Last table added. From here on every table field is set, which the relation code below
        ' depends on.
        MyBase.Tables.Add(Me.tableVistaAlbaranesVentaTraspaso)
        ' A delivery note's lines and their stock sub-lines.
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera", New Global.System.Data.DataColumn() {Me.tableAlbaranesVenta_Cabecera.Columns("Serie"), Me.tableAlbaranesVenta_Cabecera.Columns("Num_Albaran")}, New Global.System.Data.DataColumn() {Me.tableAlbaranesVenta_Lineas.Columns("Serie"), Me.tableAlbaranesVenta_Lineas.Columns("Num_Albaran")}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas", New Global.System.Data.DataColumn() {Me.tableAlbaranesVenta_Lineas.Columns("Serie"), Me.tableAlbaranesVenta_Lineas.Columns("Num_Albaran"), Me.tableAlbaranesVenta_Lineas.Columns("Linea")}, New Global.System.Data.DataColumn() {Me.tableAlbaranesVenta_SubLineas_Stock.Columns("Serie"), Me.tableAlbaranesVenta_SubLineas_Stock.Columns("Num_Albaran"), Me.tableAlbaranesVenta_SubLineas_Stock.Columns("Linea")}, false))
    End Sub

    ''' <summary>
    ''' Signature for header row-event handlers. The sender is the table, and e carries the typed
    ''' row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub AlbaranesVenta_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesVenta_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the four AlbaranesVenta_Lineas events the lines table declares.
    ''' </summary>
    Public Delegate Sub AlbaranesVenta_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesVenta_LineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for VistaConsumosGestion row events.
    ''' </summary>
    Public Delegate Sub VistaConsumosGestionRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaConsumosGestionRowChangeEvent)

    ''' <summary>
    ''' Handler signature for VistaPlusAlbaranesPorCliente; all four row-event overrides of that
    ''' table raise events of this type.
    ''' </summary>
    Public Delegate Sub VistaPlusAlbaranesPorClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaPlusAlbaranesPorClienteRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the stock sub-line table's four row events.
    ''' </summary>
    Public Delegate Sub AlbaranesVenta_SubLineas_StockRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesVenta_SubLineas_StockRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the TyC sub-line table's four row events.
    ''' </summary>
    Public Delegate Sub AlbaranesVenta_Sublineas_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesVenta_Sublineas_TyCRowChangeEvent)

    Partial Public Class AlbaranesVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVenta_CabeceraRow)

        ''' <summary>
        ''' Column accessors return cached DataColumn fields, which are Nothing until InitVars or
        ''' the table's own setup has assigned them. A row property that indexes with a Nothing
        ''' column fails, so a cloned table needs InitVars to run before its rows are read.
        ''' </summary>
        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        ''' <summary>
        ''' Header-level Almacen, separate from the lines' own Almacen column; no relation ties the
        ''' two together.
        ''' </summary>
        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Forma_Pago is read through a Decimal row property, so it holds a number, not text.
        ''' </summary>
        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        ''' <summary>
        ''' First of five parallel column groups, suffixed 1 to 5, each with Cod_Iva, Porcen_Iva,
        ''' Porcen_Rec, Base, Impor_Iva and Impor_Rec. The accessors of each group differ only in
        ''' the suffix, so a change made to one group usually has to be repeated in the other four.
        ''' </summary>
        Public ReadOnly Property Cod_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva1
            End Get
        End Property

        ''' <summary>
        ''' Porcen_Iva1 and Porcen_Rec1 are plain stored columns.
        ''' </summary>
        Public ReadOnly Property Porcen_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva1
            End Get
        End Property

        ''' <summary>
        ''' The Rec columns of each group sit between Porcen_Iva and Base in declaration order.
        ''' </summary>
        Public ReadOnly Property Porcen_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec1
            End Get
        End Property

        ''' <summary>
        ''' Base1 and the amounts next to it are stored values. The row class does not derive
        ''' Impor_Iva1 or Impor_Rec1 from Base1 and the percentages.
        ''' </summary>
        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        ''' <summary>
        ''' Impor_Iva1 is read and written independently of Base1.
        ''' </summary>
        Public ReadOnly Property Impor_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva1
            End Get
        End Property

        Public ReadOnly Property Impor_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec1
            End Get
        End Property

        ''' <summary>
        ''' Second group, with the same six columns as group 1.
        ''' </summary>
        Public ReadOnly Property Cod_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva2
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva2
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec2
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Impor_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva2
            End Get
        End Property

        Public ReadOnly Property Impor_Rec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec2
            End Get
        End Property

        ''' <summary>
        ''' Third group, with the same six columns.
        ''' </summary>
        Public ReadOnly Property Cod_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva3
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva3
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec3
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Impor_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva3
            End Get
        End Property

        Public ReadOnly Property Impor_Rec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec3
            End Get
        End Property

        ''' <summary>
        ''' Fourth group, with the same six columns.
        ''' </summary>
        Public ReadOnly Property Cod_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva4
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva4
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec4
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Impor_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva4
            End Get
        End Property

        Public ReadOnly Property Impor_Rec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec4
            End Get
        End Property

        ''' <summary>
        ''' Fifth group, with the same six columns.
        ''' </summary>
        Public ReadOnly Property Cod_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Iva5
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva5
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec5
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property Impor_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva5
            End Get
        End Property

        Public ReadOnly Property Impor_Rec5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec5
            End Get
        End Property

        ''' <summary>
        ''' Total_Bases, Total_Ivas, Total_Rec and Total_Albaran are stored Decimals. Setting a Base
        ''' or Impor value on a row leaves these totals unchanged.
        ''' </summary>
        Public ReadOnly Property Total_BasesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Bases
            End Get
        End Property

        Public ReadOnly Property Total_IvasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ivas
            End Get
        End Property

        Public ReadOnly Property Total_RecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Rec
            End Get
        End Property

        ''' <summary>
        ''' Total_Albaran shares its name with a column of VistaAlbaranesVentaTraspaso, but the two
        ''' tables are not related.
        ''' </summary>
        Public ReadOnly Property Total_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Albaran
            End Get
        End Property

        ''' <summary>
        ''' Delegacion code. The delegation's name, address and contact columns sit beside it as
        ''' separately stored values, and changing Delegacion on a row does not refresh them.
        ''' </summary>
        Public ReadOnly Property DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegacion
            End Get
        End Property

        Public ReadOnly Property Agencia_TransporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgencia_Transporte
            End Get
        End Property

        ''' <summary>
        ''' First of five free-text note columns, Notas_Albaran1 to Notas_Albaran5, each read as a
        ''' String.
        ''' </summary>
        Public ReadOnly Property Notas_Albaran1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran1
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran2
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran3
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran4
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran5
            End Get
        End Property

        ''' <summary>
        ''' Client name and address columns stored on the header itself, read as Strings.
        ''' </summary>
        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion1_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion2_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property Provincia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Delegation name and address columns, parallel to the client ones above.
        ''' </summary>
        Public ReadOnly Property Nombre_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Delegacion
            End Get
        End Property

        Public ReadOnly Property Direccion1_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Delegacion
            End Get
        End Property

        Public ReadOnly Property Direccion2_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Delegacion
            End Get
        End Property

        Public ReadOnly Property CP_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Delegacion
            End Get
        End Property

        Public ReadOnly Property Poblacion_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Delegacion
            End Get
        End Property

        Public ReadOnly Property Provincia_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' EMail_Delegacion has no counterpart named E_Mail_Delegacion; the client e-mail column is
        ''' E_Mail.
        ''' </summary>
        Public ReadOnly Property EMail_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Referencia and Forma_Envio are String-typed in the row class, and Num_Bultos is Decimal.
        ''' </summary>
        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        Public ReadOnly Property Forma_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Envio
            End Get
        End Property

        ''' <summary>
        ''' Num_Bultos is read as Decimal.
        ''' </summary>
        Public ReadOnly Property Num_BultosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Bultos
            End Get
        End Property

        ''' <summary>
        ''' Total_Punto_Verde is a stored Decimal, not summed from the lines' Punto_Verde values by
        ''' the row class.
        ''' </summary>
        Public ReadOnly Property Total_Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Punto_Verde
            End Get
        End Property

        ''' <summary>
        ''' Facturado is Boolean. Serie_Factura, Numero_Factura and Fecha_Factura follow it and are
        ''' typed String, Decimal and Date in the row class.
        ''' </summary>
        Public ReadOnly Property FacturadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturado
            End Get
        End Property

        ''' <summary>
        ''' The invoice columns are read without null handling, so a DBNull in any of them throws on
        ''' read.
        ''' </summary>
        Public ReadOnly Property Serie_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Factura
            End Get
        End Property

        Public ReadOnly Property Numero_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        ''' <summary>
        ''' Albaran_NO_Valorado is a Boolean flag, like Facturado and the two Comunicaciones flags
        ''' that follow.
        ''' </summary>
        Public ReadOnly Property Albaran_NO_ValoradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaran_NO_Valorado
            End Get
        End Property

        ''' <summary>
        ''' Enviado_Comunicaciones and Recibido_Comunicaciones are separate Boolean columns.
        ''' </summary>
        Public ReadOnly Property Enviado_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviado_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Recibido_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibido_Comunicaciones
            End Get
        End Property

        ''' <summary>
        ''' Empleado_TPV and Albaran_Tpv also exist on the lines table with the same names and
        ''' Decimal types.
        ''' </summary>
        Public ReadOnly Property Empleado_TPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_TPV
            End Get
        End Property

        Public ReadOnly Property Aceptar_Credito_SuperadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAceptar_Credito_Superado
            End Get
        End Property

        ''' <summary>
        ''' Albaran_Tpv is a Decimal column.
        ''' </summary>
        Public ReadOnly Property Albaran_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaran_Tpv
            End Get
        End Property

        ''' <summary>
        ''' Total_Beneficio_UPC and Total_Beneficio_PMC sit at header level. The lines hold
        ''' Beneficio_UPC and Beneficio_PMC per line, but the row classes do not sum one into the
        ''' other.
        ''' </summary>
        Public ReadOnly Property Total_Beneficio_UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Beneficio_UPC
            End Get
        End Property

        Public ReadOnly Property Total_Beneficio_PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Beneficio_PMC
            End Get
        End Property

        ''' <summary>
        ''' Tarifa_Venta is read as Decimal.
        ''' </summary>
        Public ReadOnly Property Tarifa_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifa_Venta
            End Get
        End Property

        ''' <summary>
        ''' This column is spelled Fra_Rectidicada_Serie, unlike its Fra_Rectificada_ siblings, and
        ''' lookups by name must use that exact spelling.
        ''' </summary>
        Public ReadOnly Property Fra_Rectidicada_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectidicada_Serie
            End Get
        End Property

        ''' <summary>
        ''' Fra_Rectificada_NumFactura, _Fecha, _Importe and three Concepto columns complete that
        ''' group.
        ''' </summary>
        Public ReadOnly Property Fra_Rectificada_NumFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_NumFactura
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Fecha
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Importe
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_Concepto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Concepto1
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_Concepto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Concepto2
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_Concepto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Concepto3
            End Get
        End Property

        ''' <summary>
        ''' Client phone, fax and e-mail columns, stored as Strings.
        ''' </summary>
        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property TelefonoMovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoMovil
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        ''' <summary>
        ''' The same contact columns for the delegation, suffixed _Delegacion.
        ''' </summary>
        Public ReadOnly Property Telefono1_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1_Delegacion
            End Get
        End Property

        Public ReadOnly Property Telefono2_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2_Delegacion
            End Get
        End Property

        Public ReadOnly Property TelefonoMovil_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoMovil_Delegacion
            End Get
        End Property

        Public ReadOnly Property Fax_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Enviado_WebLink is a Boolean flag.
        ''' </summary>
        Public ReadOnly Property Enviado_WebLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviado_WebLink
            End Get
        End Property

        ''' <summary>
        ''' FechaOperacion_Factura is Date-typed and separate from Fecha_Factura.
        ''' </summary>
        Public ReadOnly Property FechaOperacion_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaOperacion_Factura
            End Get
        End Property

        ''' <summary>
        ''' Row count taken straight from Rows.Count; Browsable(false) hides it from designers. Rows
        ''' in the Deleted state are still counted until their changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer: table(i) returns the i-th row already cast to the header row type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesVenta_CabeceraRow
            Get
                ' Rows(index) throws IndexOutOfRangeException when index is negative or not less
                ' than Count.
                Return CType(Me.Rows(index),AlbaranesVenta_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Runs before a header row is deleted. The row is still readable here because the delete
        ''' has not happened yet, and an exception from a handler stops the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the untyped RowDeleting event run before
            ' the typed header event.
            MyBase.OnRowDeleting(e)
            ' Wraps the typed row and the DataRowAction in header event args for typed handlers.
            RaiseEvent AlbaranesVenta_CabeceraRowDeleting(Me, New AlbaranesVenta_CabeceraRowChangeEvent(CType(e.Row,AlbaranesVenta_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright. Rows.Remove acts as Delete followed by AcceptChanges, so no
        ''' Deleted row remains for a later update to send to storage; use the row's Delete when the
        ''' deletion must be saved. Child lines found through the relation are not removed, since
        ''' the relation has no constraint to cascade.
        ''' </summary>
        Public Sub RemoveAlbaranesVenta_CabeceraRow(ByVal row As AlbaranesVenta_CabeceraRow)
            ' A row that is not in this table makes Remove throw.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AlbaranesVenta_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The row's own table, cast once in the constructor. Every property indexes through it, so
        ''' the columns used always belong to this row's table.
        ''' </summary>
        Private tableAlbaranesVenta_Cabecera As AlbaranesVenta_CabeceraDataTable

        ''' <summary>
        ''' The Friend constructor keeps code outside the assembly from building rows directly. The
        ''' table builds them through a DataRowBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table's schema.
            MyBase.New(rb)
            ' Caching the typed table avoids re-casting Me.Table on every property access. The
            ' cast throws if the row's table is not the header table class.
            Me.tableAlbaranesVenta_Cabecera = CType(Me.Table,AlbaranesVenta_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' First half of the composite key that the header relation matches against the lines'
        ''' Serie.
        ''' </summary>
        Public Property Serie() As String
            Get
                ' The getter casts with CType, so a DBNull value throws InvalidCastException; test
                ' DataRow.IsNull on the column first when the value may be missing.
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.SerieColumn),String)
            End Get
            Set
                ' Changing Serie does not re-key child lines. With no foreign-key constraint on
                ' the relation, the lines keep the old Serie and stop appearing in GetChildRows
                ' for this header.
                Me(Me.tableAlbaranesVenta_Cabecera.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second half of the key. A header with Serie "A" and Num_Albaran 15 has as children
        ''' exactly the lines whose Serie is "A" and Num_Albaran is 15; a line with "A" and 16
        ''' belongs to another header.
        ''' </summary>
        Public Property Num_Albaran() As Decimal
            Get
                ' Decimal key part. A DBNull here throws InvalidCastException.
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Num_AlbaranColumn),Decimal)
            End Get
            Set
                ' Setting a new number does not carry child lines with it, for the same reason as
                ' Serie.
                Me(Me.tableAlbaranesVenta_Cabecera.Num_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Client code as Decimal. The lines table keeps its own Codigo_Cliente, and no relation
        ''' keeps the two equal.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date-typed header date, returned with its full time part.
        ''' </summary>
        Public Property Fecha_Albaran() As Date
            Get
                ' A DBNull value throws InvalidCastException from the CType itself, with no
                ' StrongTypingException wrapper as in the view tables.
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fecha_AlbaranColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fecha_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Representante is a Decimal code on the header; each line also has its own Representante
        ''' and Nombre_Representante.
        ''' </summary>
        Public Property Representante() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.RepresentanteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Header Almacen; the lines carry their own Almacen and Nombre_Almacen.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Forma_Pago is read as Decimal.
        ''' </summary>
        Public Property Forma_Pago() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Forma_PagoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Forma_PagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the group 1 properties. Like every property in this class, the getter returns
        ''' the stored value as is, with no defaults or rounding.
        ''' </summary>
        Public Property Cod_Iva1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Porcen_Iva1 is stored exactly as written. The row does not check it against Cod_Iva1 or
        ''' recompute Impor_Iva1 from it.
        ''' </summary>
        Public Property Porcen_Iva1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva1Column) = value
            End Set
        End Property

        Public Property Porcen_Rec1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The Base1 setter stores only this value. Total_Bases is not updated, so totals must be
        ''' set separately to stay consistent.
        ''' </summary>
        Public Property Base1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Base1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Base1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Impor_Iva1 and Impor_Rec1 are independent stored values, not derived from Base1.
        ''' </summary>
        Public Property Impor_Iva1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva1Column) = value
            End Set
        End Property

        Public Property Impor_Rec1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 2 properties mirror group 1 column for column.
        ''' </summary>
        Public Property Cod_Iva2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Iva2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Rec2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec2Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Base2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Base2Column) = value
            End Set
        End Property

        Public Property Impor_Iva2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva2Column) = value
            End Set
        End Property

        Public Property Impor_Rec2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 3 properties, identical in form to groups 1 and 2.
        ''' </summary>
        Public Property Cod_Iva3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Iva3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Rec3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec3Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Base3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Base3Column) = value
            End Set
        End Property

        Public Property Impor_Iva3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva3Column) = value
            End Set
        End Property

        Public Property Impor_Rec3() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 4 properties, identical in form.
        ''' </summary>
        Public Property Cod_Iva4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Iva4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Rec4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec4Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Base4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Base4Column) = value
            End Set
        End Property

        Public Property Impor_Iva4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva4Column) = value
            End Set
        End Property

        Public Property Impor_Rec4() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 5 properties, identical in form.
        ''' </summary>
        Public Property Cod_Iva5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Cod_Iva5Column) = value
            End Set
        End Property

        Public Property Porcen_Iva5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Iva5Column) = value
            End Set
        End Property

        Public Property Porcen_Rec5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Porcen_Rec5Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Base5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Base5Column) = value
            End Set
        End Property

        Public Property Impor_Iva5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Iva5Column) = value
            End Set
        End Property

        Public Property Impor_Rec5() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Impor_Rec5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Bases is stored, not summed from Base1 to Base5 by this class.
        ''' </summary>
        Public Property Total_Bases() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Total_BasesColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Total_BasesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Ivas is stored separately from the five Impor_Iva values.
        ''' </summary>
        Public Property Total_Ivas() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Total_IvasColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Total_IvasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Rec is stored separately from the five Impor_Rec values.
        ''' </summary>
        Public Property Total_Rec() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Total_RecColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Total_RecColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Albaran is the header's own total. The traspaso table has a column of the same
        ''' name, but with no relation between them the two are not kept in step.
        ''' </summary>
        Public Property Total_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Total_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Total_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Delegacion leaves Nombre_Delegacion and the other _Delegacion columns as they
        ''' were.
        ''' </summary>
        Public Property Delegacion() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.DelegacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Agencia_Transporte is read as Decimal.
        ''' </summary>
        Public Property Agencia_Transporte() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Agencia_TransporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Agencia_TransporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Notes are Strings. A DBNull note makes the getter throw InvalidCastException instead of
        ''' returning an empty string.
        ''' </summary>
        Public Property Notas_Albaran1() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran1Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran1Column) = value
            End Set
        End Property

        Public Property Notas_Albaran2() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran2Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran2Column) = value
            End Set
        End Property

        Public Property Notas_Albaran3() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran3Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran3Column) = value
            End Set
        End Property

        Public Property Notas_Albaran4() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran4Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran4Column) = value
            End Set
        End Property

        Public Property Notas_Albaran5() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran5Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Notas_Albaran5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Client name stored on the header. The getter throws on DBNull like the other String
        ''' properties here.
        ''' </summary>
        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Direccion1_Cliente and Direccion2_Cliente are two separate address lines.
        ''' </summary>
        Public Property Direccion1_Cliente() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Direccion1_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Direccion1_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion2_Cliente() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Direccion2_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Direccion2_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CP_Cliente is held as a String, so any leading zeros are kept.
        ''' </summary>
        Public Property CP_Cliente() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.CP_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Poblacion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property Provincia_Cliente() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Provincia_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Provincia_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Delegation name and address properties follow the same pattern as the client ones.
        ''' </summary>
        Public Property Nombre_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Nombre_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Nombre_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion1_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Direccion1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Direccion1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion2_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Direccion2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Direccion2_DelegacionColumn) = value
            End Set
        End Property

        Public Property CP_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.CP_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.CP_DelegacionColumn) = value
            End Set
        End Property

        Public Property Poblacion_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Poblacion_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Poblacion_DelegacionColumn) = value
            End Set
        End Property

        Public Property Provincia_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Provincia_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Provincia_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EMail_Delegacion is a String; its value is not checked by the row.
        ''' </summary>
        Public Property EMail_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.EMail_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.EMail_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Referencia is a String.
        ''' </summary>
        Public Property Referencia() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.ReferenciaColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.ReferenciaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Forma_Envio is stored as text, unlike Forma_Pago, which is Decimal.
        ''' </summary>
        Public Property Forma_Envio() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Forma_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Forma_EnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Bultos is read as Decimal.
        ''' </summary>
        Public Property Num_Bultos() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Num_BultosColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Num_BultosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Punto_Verde is stored, not recomputed from the lines.
        ''' </summary>
        Public Property Total_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Total_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Total_Punto_VerdeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Facturado is Boolean. CType on DBNull throws InvalidCastException, so a row loaded with
        ''' a null here cannot be read through this property.
        ''' </summary>
        Public Property Facturado() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.FacturadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.FacturadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Serie_Factura, Numero_Factura and Fecha_Factura have no null handling. If a header
        ''' stores DBNull in them, reading these properties throws, so test IsNull with the table's
        ''' column first.
        ''' </summary>
        Public Property Serie_Factura() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Serie_FacturaColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Serie_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Numero_Factura is Decimal and is read without null handling.
        ''' </summary>
        Public Property Numero_Factura() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Numero_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Numero_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Factura is a Date; a DBNull value throws on read.
        ''' </summary>
        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fecha_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read without null handling.
        ''' </summary>
        Public Property Albaran_NO_Valorado() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Albaran_NO_ValoradoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Albaran_NO_ValoradoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag; Recibido_Comunicaciones below is its separate counterpart.
        ''' </summary>
        Public Property Enviado_Comunicaciones() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Enviado_ComunicacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Enviado_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Recibido_Comunicaciones() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Recibido_ComunicacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Recibido_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Empleado_TPV is Decimal, matching the same-named line column.
        ''' </summary>
        Public Property Empleado_TPV() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Empleado_TPVColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Empleado_TPVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Aceptar_Credito_Superado is a Boolean flag.
        ''' </summary>
        Public Property Aceptar_Credito_Superado() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Aceptar_Credito_SuperadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Aceptar_Credito_SuperadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Albaran_Tpv is Decimal, as on the lines.
        ''' </summary>
        Public Property Albaran_Tpv() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Albaran_TpvColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Albaran_TpvColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Header-level Beneficio totals named UPC and PMC, matching the per-line Beneficio_UPC and
        ''' Beneficio_PMC.
        ''' </summary>
        Public Property Total_Beneficio_UPC() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Total_Beneficio_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Total_Beneficio_UPCColumn) = value
            End Set
        End Property

        Public Property Total_Beneficio_PMC() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Total_Beneficio_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Total_Beneficio_PMCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tarifa_Venta is read as Decimal.
        ''' </summary>
        Public Property Tarifa_Venta() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Tarifa_VentaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Tarifa_VentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The property keeps the column's spelling Fra_Rectidicada_Serie; renaming it would break
        ''' callers that use this name.
        ''' </summary>
        Public Property Fra_Rectidicada_Serie() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectidicada_SerieColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectidicada_SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fra_Rectificada_NumFactura is Decimal and pairs with Fra_Rectidicada_Serie.
        ''' </summary>
        Public Property Fra_Rectificada_NumFactura() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_NumFacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_NumFacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fra_Rectificada_Fecha is a Date; a DBNull value throws InvalidCastException.
        ''' </summary>
        Public Property Fra_Rectificada_Fecha() As Date
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_FechaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fra_Rectificada_Importe is Decimal.
        ''' </summary>
        Public Property Fra_Rectificada_Importe() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of three String concept lines, Fra_Rectificada_Concepto1 to Concepto3.
        ''' </summary>
        Public Property Fra_Rectificada_Concepto1() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_Concepto1Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_Concepto1Column) = value
            End Set
        End Property

        Public Property Fra_Rectificada_Concepto2() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_Concepto2Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_Concepto2Column) = value
            End Set
        End Property

        Public Property Fra_Rectificada_Concepto3() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_Concepto3Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fra_Rectificada_Concepto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Client phone numbers are Strings, so formatting characters are kept as entered.
        ''' </summary>
        Public Property Telefono1() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Telefono1Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Telefono2Column),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Telefono2Column) = value
            End Set
        End Property

        Public Property TelefonoMovil() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.TelefonoMovilColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.TelefonoMovilColumn) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.FaxColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.FaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' E_Mail is the client e-mail; the delegation's is EMail_Delegacion.
        ''' </summary>
        Public Property E_Mail() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.E_MailColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.E_MailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Delegation contact Strings, parallel to the client ones.
        ''' </summary>
        Public Property Telefono1_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Telefono1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Telefono1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Telefono2_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Telefono2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Telefono2_DelegacionColumn) = value
            End Set
        End Property

        Public Property TelefonoMovil_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.TelefonoMovil_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.TelefonoMovil_DelegacionColumn) = value
            End Set
        End Property

        Public Property Fax_Delegacion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Fax_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Fax_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Enviado_WebLink is a Boolean flag.
        ''' </summary>
        Public Property Enviado_WebLink() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.Enviado_WebLinkColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.Enviado_WebLinkColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last header property, Date-typed, read without null handling.
        ''' </summary>
        Public Property FechaOperacion_Factura() As Date
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Cabecera.FechaOperacion_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Cabecera.FechaOperacion_FacturaColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for header row events: the typed row and the DataRowAction, set once in the
    ''' constructor and exposed read-only.
    ''' </summary>
    Public Class AlbaranesVenta_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about.
        ''' </summary>
        Private eventRow As AlbaranesVenta_CabeceraRow
        
        ''' <summary>
        ''' What happened to the row, such as Add, Change or Delete, copied from the base event
        ''' args.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's row-event overrides from e.Row and e.Action.
        ''' </summary>
        Public Sub New(ByVal row As AlbaranesVenta_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' During deleted-row events the row is in the Deleted state, so reading its current column
        ''' values throws DeletedRowInaccessibleException; read the Original version instead.
        ''' </summary>
        Public ReadOnly Property Row() As AlbaranesVenta_CabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action as reported by the base DataTable event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class AlbaranesVenta_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVenta_LineasRow)
        ''' <summary>
        ''' Cached columns, 51 in all, in the same order that InitVars assigns them and that
        ''' AddAlbaranesVenta_LineasRow lays out its value array.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Albaran As Global.System.Data.DataColumn
        ''' <summary>
        ''' Linea is the third key column and is used only by the relation to stock sub-lines; the
        ''' header relation matches on Serie and Num_Albaran alone.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn
        ''' <summary>
        ''' Per-line Almacen, independent of the header's.
        ''' </summary>
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnNombre_Almacen As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnNum_Lote As Global.System.Data.DataColumn
        Private columnUnidades_Lote As Global.System.Data.DataColumn
        Private columnPrecio As Global.System.Data.DataColumn
        Private columnDto1 As Global.System.Data.DataColumn
        Private columnDto2 As Global.System.Data.DataColumn
        Private columnPunto_Verde As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnPorcen_Iva As Global.System.Data.DataColumn
        ''' <summary>
        ''' Representante on the line, with Nombre_Representante beside it as text.
        ''' </summary>
        Private columnRepresentante As Global.System.Data.DataColumn
        Private columnNombre_Representante As Global.System.Data.DataColumn
        Private columnPrecio_Coste_PMC As Global.System.Data.DataColumn
        Private columnIva As Global.System.Data.DataColumn
        Private columnPorcen_Recargo As Global.System.Data.DataColumn
        Private columnPrecio_Coste_UPC As Global.System.Data.DataColumn
        Private columnImporte_Punto_Verde As Global.System.Data.DataColumn
        Private columnPorcen_Punto_Verde As Global.System.Data.DataColumn
        Private columnPunto_Verde_IncluidoEnPrecio As Global.System.Data.DataColumn
        Private columnBeneficio_PMC As Global.System.Data.DataColumn
        Private columnBeneficio_UPC As Global.System.Data.DataColumn
        Private columnCoste_PMC_Unitario As Global.System.Data.DataColumn
        Private columnCoste_UPC_Unitario As Global.System.Data.DataColumn
        Private columnArticulo_Con_Trazabilidad As Global.System.Data.DataColumn
        ''' <summary>
        ''' Codigo_Pedido, Serie_Pedido and Linea_Pedido are plain columns; no relation in this
        ''' dataset uses them.
        ''' </summary>
        Private columnCodigo_Pedido As Global.System.Data.DataColumn
        Private columnSerie_Pedido As Global.System.Data.DataColumn
        Private columnLinea_Pedido As Global.System.Data.DataColumn
        Private columnUnidades_Traspasadas_Pedido As Global.System.Data.DataColumn
        Private columnEmpleado_TPV As Global.System.Data.DataColumn
        Private columnAlbaran_Tpv As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        ''' <summary>
        ''' PosicionVisual is a Decimal column separate from Linea.
        ''' </summary>
        Private columnPosicionVisual As Global.System.Data.DataColumn
        Private columnArticulo_NSerie As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn
        Private columnTemporada As Global.System.Data.DataColumn
        Private columnTemporada_Actual As Global.System.Data.DataColumn
        Private columnDesglosado As Global.System.Data.DataColumn
        Private columnHora As Global.System.Data.DataColumn
        Private columnFecha_Sistema As Global.System.Data.DataColumn
        Private columnHora_Sistema As Global.System.Data.DataColumn
        Private columnProducto_Servicio As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        ''' <summary>
        ''' Codigo_Iva, ExencionIVA and RegimenIvaForzado are the only Integer-typed columns in this
        ''' table; every other numeric column is Decimal.
        ''' </summary>
        Private columnCodigo_Iva As Global.System.Data.DataColumn
        Private columnExencionIVA As Global.System.Data.DataColumn
        Private columnRegimenIvaForzado As Global.System.Data.DataColumn

        ''' <summary>
        ''' Standalone constructor. It sets the table name, then runs InitClass between BeginInit
        ''' and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The name must be exactly "AlbaranesVenta_Lineas", because the dataset's InitVars
            ' finds the table by it.
            Me.TableName = "AlbaranesVenta_Lineas"
            ' BeginInit and EndInit bracket column setup the same way the dataset brackets table
            ' setup.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Constructor that takes settings from an existing table. It always copies TableName,
        ''' Prefix and MinimumCapacity, and copies CaseSensitive, Locale and Namespace only when the
        ''' source table overrides its dataset. It creates no columns, so the column fields stay
        ''' Nothing until InitVars runs. The source table must belong to a dataset, because
        ''' table.DataSet is dereferenced without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is taken over unchanged, so the dataset's name lookup still works on the
            ' new table.
            Me.TableName = table.TableName
            ' Copied only when the source differs from its dataset. A case-sensitive table in a
            ' case-insensitive dataset passes True on, while a value equal to the dataset's is
            ' left to be inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name through ToString, so "es-ES" against "en-US" copies the
            ' table's locale, while two cultures with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' A table namespace equal to its dataset's is not copied, so this table keeps taking
            ' its namespace from whatever dataset holds it.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied unconditionally.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes storage and does not cap the row count.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Serie and Num_Albaran are the child columns of the header relation.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        ''' <summary>
        ''' Linea adds the third key part for stock sub-lines: a sub-line matches a line only when
        ''' all three values are equal.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Per-line warehouse code, paired with the Nombre_Almacen text column.
        ''' </summary>
        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Nombre_Almacen is stored text and does not follow changes to Almacen.
        ''' </summary>
        Public ReadOnly Property Nombre_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Almacen
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' Unidades sits next to Num_Lote and Unidades_Lote; the row does not check them against
        ''' each other.
        ''' </summary>
        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        ''' <summary>
        ''' Num_Lote is a String column.
        ''' </summary>
        Public ReadOnly Property Num_LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Lote
            End Get
        End Property

        Public ReadOnly Property Unidades_LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_Lote
            End Get
        End Property

        ''' <summary>
        ''' Precio, Dto1, Dto2, Punto_Verde and Total are stored as given, and the row class does
        ''' not tie Total to the others.
        ''' </summary>
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        Public ReadOnly Property Dto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2
            End Get
        End Property

        Public ReadOnly Property Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunto_Verde
            End Get
        End Property

        ''' <summary>
        ''' Total is a stored per-line value.
        ''' </summary>
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Porcen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva
            End Get
        End Property

        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        Public ReadOnly Property Nombre_RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Representante
            End Get
        End Property

        ''' <summary>
        ''' Precio_Coste_PMC and Precio_Coste_UPC sit alongside Coste_PMC_Unitario,
        ''' Coste_UPC_Unitario and the Beneficio columns, so both figures are kept on every line.
        ''' </summary>
        Public ReadOnly Property Precio_Coste_PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Coste_PMC
            End Get
        End Property

        ''' <summary>
        ''' Iva, Porcen_Iva and Porcen_Recargo belong to the line and are independent of the
        ''' header's five groups.
        ''' </summary>
        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        Public ReadOnly Property Porcen_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Recargo
            End Get
        End Property

        Public ReadOnly Property Precio_Coste_UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Coste_UPC
            End Get
        End Property

        ''' <summary>
        ''' Importe_Punto_Verde, Porcen_Punto_Verde and the Boolean Punto_Verde_IncluidoEnPrecio
        ''' complete the Punto_Verde columns.
        ''' </summary>
        Public ReadOnly Property Importe_Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Punto_Verde
            End Get
        End Property

        Public ReadOnly Property Porcen_Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Punto_Verde
            End Get
        End Property

        Public ReadOnly Property Punto_Verde_IncluidoEnPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunto_Verde_IncluidoEnPrecio
            End Get
        End Property

        ''' <summary>
        ''' Beneficio_PMC and Beneficio_UPC are stored per line.
        ''' </summary>
        Public ReadOnly Property Beneficio_PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficio_PMC
            End Get
        End Property

        Public ReadOnly Property Beneficio_UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficio_UPC
            End Get
        End Property

        Public ReadOnly Property Coste_PMC_UnitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_PMC_Unitario
            End Get
        End Property

        Public ReadOnly Property Coste_UPC_UnitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_UPC_Unitario
            End Get
        End Property

        ''' <summary>
        ''' Articulo_Con_Trazabilidad is a Boolean flag; the stock sub-lines carry a similarly named
        ''' Articulo_Trazabilidad.
        ''' </summary>
        Public ReadOnly Property Articulo_Con_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Con_Trazabilidad
            End Get
        End Property

        ''' <summary>
        ''' The four _Pedido columns are plain values; no relation in this dataset links them to
        ''' another table.
        ''' </summary>
        Public ReadOnly Property Codigo_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pedido
            End Get
        End Property

        Public ReadOnly Property Serie_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Pedido
            End Get
        End Property

        Public ReadOnly Property Linea_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Pedido
            End Get
        End Property

        Public ReadOnly Property Unidades_Traspasadas_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_Traspasadas_Pedido
            End Get
        End Property

        Public ReadOnly Property Empleado_TPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_TPV
            End Get
        End Property

        Public ReadOnly Property Albaran_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaran_Tpv
            End Get
        End Property

        ''' <summary>
        ''' Fecha is the line's own Date, separate from the header's Fecha_Albaran.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        ''' <summary>
        ''' PosicionVisual is separate from Linea, so ordering by one does not imply the other.
        ''' </summary>
        Public ReadOnly Property PosicionVisualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicionVisual
            End Get
        End Property

        ''' <summary>
        ''' Articulo_NSerie and Articulo_TyC are Boolean flags.
        ''' </summary>
        Public ReadOnly Property Articulo_NSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_NSerie
            End Get
        End Property

        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        ''' <summary>
        ''' Temporada and Temporada_Actual are String columns.
        ''' </summary>
        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        Public ReadOnly Property Temporada_ActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada_Actual
            End Get
        End Property

        ''' <summary>
        ''' Desglosado is a Boolean flag.
        ''' </summary>
        Public ReadOnly Property DesglosadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesglosado
            End Get
        End Property

        ''' <summary>
        ''' Hora, Fecha_Sistema and Hora_Sistema are Date-typed like Fecha, each holding a full
        ''' DateTime value.
        ''' </summary>
        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property Fecha_SistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Sistema
            End Get
        End Property

        Public ReadOnly Property Hora_SistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Sistema
            End Get
        End Property

        ''' <summary>
        ''' Producto_Servicio is Decimal and Descripcion is a String.
        ''' </summary>
        Public ReadOnly Property Producto_ServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto_Servicio
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Integer-typed, unlike the Decimal codes elsewhere in the line.
        ''' </summary>
        Public ReadOnly Property Codigo_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Iva
            End Get
        End Property

        Public ReadOnly Property ExencionIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExencionIVA
            End Get
        End Property

        Public ReadOnly Property RegimenIvaForzadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenIvaForzado
            End Get
        End Property

        ''' <summary>
        ''' Count includes rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; an out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesVenta_LineasRow
            Get
                Return CType(Me.Rows(index),AlbaranesVenta_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterpart of the base RowChanging event; handlers receive the row already typed
        ''' as AlbaranesVenta_LineasRow.
        ''' </summary>
        Public Event AlbaranesVenta_LineasRowChanging As AlbaranesVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowChanged.
        ''' </summary>
        Public Event AlbaranesVenta_LineasRowChanged As AlbaranesVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowDeleting, raised while the row can still be read.
        ''' </summary>
        Public Event AlbaranesVenta_LineasRowDeleting As AlbaranesVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' Typed counterpart of RowDeleted, raised once the row is already in the Deleted state.
        ''' </summary>
        Public Event AlbaranesVenta_LineasRowDeleted As AlbaranesVenta_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made earlier by this table's NewRow. Adding a row that already belongs to
        ''' this or another table throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddAlbaranesVenta_LineasRow(ByVal row As AlbaranesVenta_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a line in one call. The 51 arguments are positional, from Serie
        ''' through RegimenIvaForzado, in the order InitVars lists the columns. Swapping two
        ''' arguments of the same type, such as Dto1 and Dto2, is not caught and stores each value
        ''' in the other's column.
        ''' </summary>
        Public Overloads Function AddAlbaranesVenta_LineasRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Nombre_Almacen As String,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Num_Lote As String,  _
                    ByVal Unidades_Lote As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Punto_Verde As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Porcen_Iva As Decimal,  _
                    ByVal Representante As Decimal,  _
                    ByVal Nombre_Representante As String,  _
                    ByVal Precio_Coste_PMC As Decimal,  _
                    ByVal Iva As Decimal,  _
                    ByVal Porcen_Recargo As Decimal,  _
                    ByVal Precio_Coste_UPC As Decimal,  _
                    ByVal Importe_Punto_Verde As Decimal,  _
                    ByVal Porcen_Punto_Verde As Decimal,  _
                    ByVal Punto_Verde_IncluidoEnPrecio As Boolean,  _
                    ByVal Beneficio_PMC As Decimal,  _
                    ByVal Beneficio_UPC As Decimal,  _
                    ByVal Coste_PMC_Unitario As Decimal,  _
                    ByVal Coste_UPC_Unitario As Decimal,  _
                    ByVal Articulo_Con_Trazabilidad As Boolean,  _
                    ByVal Codigo_Pedido As Decimal,  _
                    ByVal Serie_Pedido As String,  _
                    ByVal Linea_Pedido As Decimal,  _
                    ByVal Unidades_Traspasadas_Pedido As Decimal,  _
                    ByVal Empleado_TPV As Decimal,  _
                    ByVal Albaran_Tpv As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal PosicionVisual As Decimal,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Temporada As String,  _
                    ByVal Temporada_Actual As String,  _
                    ByVal Desglosado As Boolean,  _
                    ByVal Hora As Date,  _
                    ByVal Fecha_Sistema As Date,  _
                    ByVal Hora_Sistema As Date,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Codigo_Iva As Integer,  _
                    ByVal ExencionIVA As Integer,  _
                    ByVal RegimenIvaForzado As Integer) As AlbaranesVenta_LineasRow
            ' NewRow creates a detached row with this table's schema and default values; it
            ' becomes part of Rows only at the Add below.
            Dim rowAlbaranesVenta_LineasRow As AlbaranesVenta_LineasRow = CType(Me.NewRow,AlbaranesVenta_LineasRow)
            ' Values are listed in column ordinal order. An array longer than the column count
            ' makes the ItemArray assignment throw.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Albaran, Linea, Almacen, Nombre_Almacen, Articulo, Unidades, Num_Lote, Unidades_Lote, Precio, Dto1, Dto2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Representante, Precio_Coste_PMC, Iva, Porcen_Recargo, Precio_Coste_UPC, Importe_Punto_Verde, Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, Beneficio_PMC, Beneficio_UPC, Coste_PMC_Unitario, Coste_UPC_Unitario, Articulo_Con_Trazabilidad, Codigo_Pedido, Serie_Pedido, Linea_Pedido, Unidades_Traspasadas_Pedido, Empleado_TPV, Albaran_Tpv, Fecha, Codigo_Cliente, PosicionVisual, Articulo_NSerie, Articulo_TyC, Temporada, Temporada_Actual, Desglosado, Hora, Fecha_Sistema, Hora_Sistema, Producto_Servicio, Descripcion, Codigo_Iva, ExencionIVA, RegimenIvaForzado}
            ' ItemArray assigns every value at once, converting each to its column's type. A value
            ' that cannot be converted throws, and the row is then never added.
            rowAlbaranesVenta_LineasRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with the Add action, typed handlers
            ' included.
            Me.Rows.Add(rowAlbaranesVenta_LineasRow)
            ' Returns the same row object now held in Rows, so callers can set further values on
            ' it.
            Return rowAlbaranesVenta_LineasRow
        End Function

        ''' <summary>
        ''' Schema-only copy typed as this class, with its column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, which is why the cast to
            ' AlbaranesVenta_LineasDataTable succeeds.
            Dim cln As AlbaranesVenta_LineasDataTable = CType(MyBase.Clone,AlbaranesVenta_LineasDataTable)
            ' Rebinds the clone's column fields by name, so its column properties return its own
            ' columns.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this whenever it needs a new table of this type, as in Clone.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesVenta_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks up each of the 51 columns by name and stores it in its field. A name missing from
        ''' Columns gives Nothing, and later access to that row property then fails, so a column
        ''' renamed in the schema must be renamed here too.
        ''' </summary>
        Friend Sub InitVars()
            ' The Columns indexer takes the column name; the field names simply prefix it with
            ' "column".
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnNombre_Almacen = MyBase.Columns("Nombre_Almacen")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnNum_Lote = MyBase.Columns("Num_Lote")
            Me.columnUnidades_Lote = MyBase.Columns("Unidades_Lote")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnPunto_Verde = MyBase.Columns("Punto_Verde")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
            Me.columnPrecio_Coste_PMC = MyBase.Columns("Precio_Coste_PMC")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnPrecio_Coste_UPC = MyBase.Columns("Precio_Coste_UPC")
            Me.columnImporte_Punto_Verde = MyBase.Columns("Importe_Punto_Verde")
            Me.columnPorcen_Punto_Verde = MyBase.Columns("Porcen_Punto_Verde")
            Me.columnPunto_Verde_IncluidoEnPrecio = MyBase.Columns("Punto_Verde_IncluidoEnPrecio")
            Me.columnBeneficio_PMC = MyBase.Columns("Beneficio_PMC")
            Me.columnBeneficio_UPC = MyBase.Columns("Beneficio_UPC")
            Me.columnCoste_PMC_Unitario = MyBase.Columns("Coste_PMC_Unitario")
            Me.columnCoste_UPC_Unitario = MyBase.Columns("Coste_UPC_Unitario")
            Me.columnArticulo_Con_Trazabilidad = MyBase.Columns("Articulo_Con_Trazabilidad")
            Me.columnCodigo_Pedido = MyBase.Columns("Codigo_Pedido")
            Me.columnSerie_Pedido = MyBase.Columns("Serie_Pedido")
            Me.columnLinea_Pedido = MyBase.Columns("Linea_Pedido")
            Me.columnUnidades_Traspasadas_Pedido = MyBase.Columns("Unidades_Traspasadas_Pedido")
            Me.columnEmpleado_TPV = MyBase.Columns("Empleado_TPV")
            Me.columnAlbaran_Tpv = MyBase.Columns("Albaran_Tpv")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnPosicionVisual = MyBase.Columns("PosicionVisual")
            Me.columnArticulo_NSerie = MyBase.Columns("Articulo_NSerie")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
            Me.columnTemporada = MyBase.Columns("Temporada")
            Me.columnTemporada_Actual = MyBase.Columns("Temporada_Actual")
            Me.columnDesglosado = MyBase.Columns("Desglosado")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnFecha_Sistema = MyBase.Columns("Fecha_Sistema")
            Me.columnHora_Sistema = MyBase.Columns("Hora_Sistema")
            Me.columnProducto_Servicio = MyBase.Columns("Producto_Servicio")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigo_Iva = MyBase.Columns("Codigo_Iva")
            Me.columnExencionIVA = MyBase.Columns("ExencionIVA")
            ' Last of the 51 lookups; every field is assigned on every call.
            Me.columnRegimenIvaForzado = MyBase.Columns("RegimenIvaForzado")
        End Sub
    End Class

    Partial Public Class AlbaranesVenta_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The row's typed table, cached so each property can reach its column without a cast.
        ''' </summary>
        Private tableAlbaranesVenta_Lineas As AlbaranesVenta_LineasDataTable

        ''' <summary>
        ''' Friend constructor; the table creates line rows through a DataRowBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws if the row's table is not the lines table class.
            Me.tableAlbaranesVenta_Lineas = CType(Me.Table,AlbaranesVenta_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Serie is part of both relation keys, to the header and to the stock sub-lines.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.SerieColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Albaran, the second key part shared with the header.
        ''' </summary>
        Public Property Num_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Num_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Num_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Third key part for stock sub-lines. A line with Serie "A", Num_Albaran 15 and Linea 2
        ''' owns only the sub-lines keyed ("A", 15, 2).
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The line's own Almacen, read as Decimal.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.AlmacenColumn) = value
            End Set
        End Property

        Public Property Nombre_Almacen() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Nombre_AlmacenColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Nombre_AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo is a Decimal code.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades is not checked against Unidades_Lote or against the Unidades of the line's
        ''' sub-lines.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Lote is a String; a DBNull value throws InvalidCastException on read.
        ''' </summary>
        Public Property Num_Lote() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Num_LoteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Num_LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades_Lote is read as Decimal.
        ''' </summary>
        Public Property Unidades_Lote() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Unidades_LoteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Unidades_LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio is stored as given.
        ''' </summary>
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto1 and Dto2 are separate stored discounts; the row does not combine them.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Dto1Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Dto2Column),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Dto2Column) = value
            End Set
        End Property

        Public Property Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Punto_VerdeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total is stored and is not recomputed from Precio, Unidades and the discounts.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Porcen_Iva is the line's own rate.
        ''' </summary>
        Public Property Porcen_Iva() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Porcen_IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.RepresentanteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.RepresentanteColumn) = value
            End Set
        End Property

        Public Property Nombre_Representante() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Nombre_RepresentanteColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Coste_PMC is read as Decimal; Precio_Coste_UPC is its separate counterpart.
        ''' </summary>
        Public Property Precio_Coste_PMC() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Precio_Coste_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Precio_Coste_PMCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Iva is a Decimal amount column on the line.
        ''' </summary>
        Public Property Iva() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.IvaColumn) = value
            End Set
        End Property

        Public Property Porcen_Recargo() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Porcen_RecargoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Porcen_RecargoColumn) = value
            End Set
        End Property

        Public Property Precio_Coste_UPC() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Precio_Coste_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Precio_Coste_UPCColumn) = value
            End Set
        End Property

        Public Property Importe_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Importe_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Importe_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Porcen_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Porcen_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Porcen_Punto_VerdeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag; a DBNull value throws InvalidCastException.
        ''' </summary>
        Public Property Punto_Verde_IncluidoEnPrecio() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Punto_Verde_IncluidoEnPrecioColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Punto_Verde_IncluidoEnPrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Beneficio_PMC is stored per line.
        ''' </summary>
        Public Property Beneficio_PMC() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Beneficio_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Beneficio_PMCColumn) = value
            End Set
        End Property

        Public Property Beneficio_UPC() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Beneficio_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Beneficio_UPCColumn) = value
            End Set
        End Property

        Public Property Coste_PMC_Unitario() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Coste_PMC_UnitarioColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Coste_PMC_UnitarioColumn) = value
            End Set
        End Property

        Public Property Coste_UPC_Unitario() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Coste_UPC_UnitarioColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Coste_UPC_UnitarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read without null handling.
        ''' </summary>
        Public Property Articulo_Con_Trazabilidad() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Articulo_Con_TrazabilidadColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Articulo_Con_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Pedido is a Decimal value with no relation behind it.
        ''' </summary>
        Public Property Codigo_Pedido() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Codigo_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Codigo_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Serie_Pedido is a String.
        ''' </summary>
        Public Property Serie_Pedido() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Serie_PedidoColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Serie_PedidoColumn) = value
            End Set
        End Property

        Public Property Linea_Pedido() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Linea_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Linea_PedidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades_Traspasadas_Pedido is read as Decimal.
        ''' </summary>
        Public Property Unidades_Traspasadas_Pedido() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Unidades_Traspasadas_PedidoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Unidades_Traspasadas_PedidoColumn) = value
            End Set
        End Property

        Public Property Empleado_TPV() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Empleado_TPVColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Empleado_TPVColumn) = value
            End Set
        End Property

        Public Property Albaran_Tpv() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Albaran_TpvColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Albaran_TpvColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha is a Date; a DBNull value throws on read.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The line's own Codigo_Cliente, not synchronized with the header's.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PosicionVisual is read as Decimal.
        ''' </summary>
        Public Property PosicionVisual() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.PosicionVisualColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.PosicionVisualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag.
        ''' </summary>
        Public Property Articulo_NSerie() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Articulo_NSerieColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Articulo_NSerieColumn) = value
            End Set
        End Property

        Public Property Articulo_TyC() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Articulo_TyCColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        Public Property Temporada() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.TemporadaColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.TemporadaColumn) = value
            End Set
        End Property

        Public Property Temporada_Actual() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Temporada_ActualColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Temporada_ActualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag.
        ''' </summary>
        Public Property Desglosado() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.DesglosadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.DesglosadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Hora is typed Date, so it carries a full DateTime.
        ''' </summary>
        Public Property Hora() As Date
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.HoraColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.HoraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Sistema is a Date, separate from Fecha.
        ''' </summary>
        Public Property Fecha_Sistema() As Date
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Fecha_SistemaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Fecha_SistemaColumn) = value
            End Set
        End Property

        Public Property Hora_Sistema() As Date
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Hora_SistemaColumn),Date)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Hora_SistemaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Producto_Servicio is read as Decimal.
        ''' </summary>
        Public Property Producto_Servicio() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Producto_ServicioColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Producto_ServicioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is a String; a DBNull value throws.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer; a DBNull value throws InvalidCastException from the CType.
        ''' </summary>
        Public Property Codigo_Iva() As Integer
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.Codigo_IvaColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.Codigo_IvaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer, read like Codigo_Iva.
        ''' </summary>
        Public Property ExencionIVA() As Integer
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.ExencionIVAColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.ExencionIVAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer, the last line property.
        ''' </summary>
        Public Property RegimenIvaForzado() As Integer
            Get
                Return CType(Me(Me.tableAlbaranesVenta_Lineas.RegimenIvaForzadoColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Lineas.RegimenIvaForzadoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for line row events, carrying the typed row and its DataRowAction.
    ''' </summary>
    Public Class AlbaranesVenta_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AlbaranesVenta_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action given by the table's event override.
        ''' </summary>
        Public Sub New(ByVal row As AlbaranesVenta_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' In deleted-row events this row's current values cannot be read.
        ''' </summary>
        Public ReadOnly Property Row() As AlbaranesVenta_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Add, Change, Delete or another DataRowAction, as passed by the base event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class VistaConsumosGestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaConsumosGestionRow)

        ''' <summary>
        ''' Standalone constructor for VistaConsumosGestion; InitClass runs between BeginInit and
        ''' EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This name is the key the dataset's InitVars uses to find the table.
            Me.TableName = "VistaConsumosGestion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix and capacity, and copies CaseSensitive, Locale and Namespace only
        ''' where the source table differs from its dataset; the source must be in a dataset. No
        ''' columns are created here.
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
        ''' Serie, Num_Albaran and Linea are plain columns here; no relation links them to the lines
        ''' table.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Cliente is read as Decimal.
        ''' </summary>
        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        ''' <summary>
        ''' Precio and Total are stored values.
        ''' </summary>
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        ''' <summary>
        ''' CodFamilia and CodSubfamilia are the row properties with DBNull handling, together with
        ''' Descripcion, Codigo_Marca and Codigo_TipoArticulo.
        ''' </summary>
        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property

        ''' <summary>
        ''' Facturado, Fecha_Factura, Numero_Factura and Serie_Factura have no null handling in the
        ''' row class.
        ''' </summary>
        Public ReadOnly Property FacturadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturado
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Numero_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Factura
            End Get
        End Property

        Public ReadOnly Property Serie_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Factura
            End Get
        End Property

        ''' <summary>
        ''' Descripcion can be tested with IsDescripcionNull before reading.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Porcen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva
            End Get
        End Property

        Public ReadOnly Property Porcen_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Recargo
            End Get
        End Property

        ''' <summary>
        ''' Iva_Incluidor_Venta is a Boolean column.
        ''' </summary>
        Public ReadOnly Property Iva_Incluidor_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Incluidor_Venta
            End Get
        End Property

        ''' <summary>
        ''' Total_Beneficio_UPC and Total_Beneficio_PMC are stored Decimals.
        ''' </summary>
        Public ReadOnly Property Total_Beneficio_UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Beneficio_UPC
            End Get
        End Property

        Public ReadOnly Property Total_Beneficio_PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Beneficio_PMC
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Marca and Codigo_TipoArticulo have Is...Null and Set...Null helpers on the row.
        ''' </summary>
        Public ReadOnly Property Codigo_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Marca
            End Get
        End Property

        Public ReadOnly Property Codigo_TipoArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_TipoArticulo
            End Get
        End Property

        ''' <summary>
        ''' Coste_PMC_Unitario is read as Decimal.
        ''' </summary>
        Public ReadOnly Property Coste_PMC_UnitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_PMC_Unitario
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Albaran is read as Date.
        ''' </summary>
        Public ReadOnly Property Fecha_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Albaran
            End Get
        End Property

        ''' <summary>
        ''' Row count, including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; an out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaConsumosGestionRow
            Get
                Return CType(Me.Rows(index),VistaConsumosGestionRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging event for this table.
        ''' </summary>
        Public Event VistaConsumosGestionRowChanging As VistaConsumosGestionRowChangeEventHandler
    End Class

    Partial Public Class VistaConsumosGestionRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table used by every property.
        ''' </summary>
        Private tableVistaConsumosGestion As VistaConsumosGestionDataTable

        ''' <summary>
        ''' Friend constructor called through the table's row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaConsumosGestion = CType(Me.Table,VistaConsumosGestionDataTable)
        End Sub

        ''' <summary>
        ''' Serie is read without null handling, so DBNull throws InvalidCastException.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.SerieColumn),String)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Albaran is a Decimal with no null handling.
        ''' </summary>
        Public Property Num_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Num_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Cliente is read as Decimal.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.ArticuloColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total is stored, not derived from Unidades and Precio.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable column. A DBNull value makes the cast throw InvalidCastException, which is
        ''' rethrown as StrongTypingException. Call IsCodFamiliaNull first to avoid the exception.
        ''' </summary>
        Public Property CodFamilia() As Decimal
            Get
                ' The Try limits the wrapping to the cast.
                Try 
                    Return CType(Me(Me.tableVistaConsumosGestion.CodFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message assumes the cause is DBNull, and the original exception is kept
                    ' as InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'VistaConsumosGestion' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal and cannot store DBNull; use SetCodFamiliaNull for
                ' that.
                Me(Me.tableVistaConsumosGestion.CodFamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same null pattern as CodFamilia.
        ''' </summary>
        Public Property CodSubfamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaConsumosGestion.CodSubfamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSubfamilia' in table 'VistaConsumosGestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.CodSubfamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean without null handling.
        ''' </summary>
        Public Property Facturado() As Boolean
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.FacturadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.FacturadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date without null handling.
        ''' </summary>
        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Numero_Factura() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Numero_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Numero_FacturaColumn) = value
            End Set
        End Property

        Public Property Serie_Factura() As String
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Serie_FacturaColumn),String)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Serie_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable String column; a DBNull value raises StrongTypingException instead of returning
        ''' an empty string.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaConsumosGestion.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaConsumosGestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Porcen_Iva is a stored Decimal.
        ''' </summary>
        Public Property Porcen_Iva() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Porcen_IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Property Porcen_Recargo() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Porcen_RecargoColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Porcen_RecargoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag without null handling.
        ''' </summary>
        Public Property Iva_Incluidor_Venta() As Boolean
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Iva_Incluidor_VentaColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Iva_Incluidor_VentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Beneficio_UPC is a stored Decimal.
        ''' </summary>
        Public Property Total_Beneficio_UPC() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Total_Beneficio_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Total_Beneficio_UPCColumn) = value
            End Set
        End Property

        Public Property Total_Beneficio_PMC() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Total_Beneficio_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Total_Beneficio_PMCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Decimal; check IsCodigo_MarcaNull before reading.
        ''' </summary>
        Public Property Codigo_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaConsumosGestion.Codigo_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Marca' in table 'VistaConsumosGestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Codigo_MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Decimal; check IsCodigo_TipoArticuloNull before reading.
        ''' </summary>
        Public Property Codigo_TipoArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaConsumosGestion.Codigo_TipoArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_TipoArticulo' in table 'VistaConsumosGestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Codigo_TipoArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Coste_PMC_Unitario is read without null handling.
        ''' </summary>
        Public Property Coste_PMC_Unitario() As Decimal
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Coste_PMC_UnitarioColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Coste_PMC_UnitarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Albaran is read without null handling.
        ''' </summary>
        Public Property Fecha_Albaran() As Date
            Get
                Return CType(Me(Me.tableVistaConsumosGestion.Fecha_AlbaranColumn),Date)
            End Get
            Set
                Me(Me.tableVistaConsumosGestion.Fecha_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the stored value is DBNull. Reading CodFamilia in that case throws.
        ''' </summary>
        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableVistaConsumosGestion.CodFamiliaColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull (Convert.DBNull is DBNull.Value); this is the only way to clear the
        ''' column, since the property setter takes a Decimal.
        ''' </summary>
        Public Sub SetCodFamiliaNull()
            Me(Me.tableVistaConsumosGestion.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for CodSubfamilia.
        ''' </summary>
        Public Function IsCodSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableVistaConsumosGestion.CodSubfamiliaColumn)
        End Function

        ''' <summary>
        ''' Clears CodSubfamilia to DBNull.
        ''' </summary>
        Public Sub SetCodSubfamiliaNull()
            Me(Me.tableVistaConsumosGestion.CodSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Descripcion.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaConsumosGestion.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Clears Descripcion to DBNull rather than to an empty string.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableVistaConsumosGestion.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Codigo_Marca.
        ''' </summary>
        Public Function IsCodigo_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableVistaConsumosGestion.Codigo_MarcaColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo_Marca to DBNull.
        ''' </summary>
        Public Sub SetCodigo_MarcaNull()
            Me(Me.tableVistaConsumosGestion.Codigo_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Codigo_TipoArticulo.
        ''' </summary>
        Public Function IsCodigo_TipoArticuloNull() As Boolean
            Return Me.IsNull(Me.tableVistaConsumosGestion.Codigo_TipoArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo_TipoArticulo to DBNull.
        ''' </summary>
        Public Sub SetCodigo_TipoArticuloNull()
            Me(Me.tableVistaConsumosGestion.Codigo_TipoArticuloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for VistaConsumosGestion rows: the typed row and its action.
    ''' </summary>
    Public Class VistaConsumosGestionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaConsumosGestionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row and action exactly as given.
        ''' </summary>
        Public Sub New(ByVal row As VistaConsumosGestionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row the event concerns.
        ''' </summary>
        Public ReadOnly Property Row() As VistaConsumosGestionRow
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

    Partial Public Class VistaPlusAlbaranesPorClienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaPlusAlbaranesPorClienteRow)

        ''' <summary>
        ''' Column accessors for the sixteen Object-typed columns. Their declaration order here
        ''' differs from the column order that InitClass and the value array use.
        ''' </summary>
        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        ''' <summary>
        ''' Row count, including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; the cast holds because NewRowFromBuilder builds only this row type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaPlusAlbaranesPorClienteRow
            Get
                Return CType(Me.Rows(index),VistaPlusAlbaranesPorClienteRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging event, raised by OnRowChanging after the untyped handlers.
        ''' </summary>
        Public Event VistaPlusAlbaranesPorClienteRowChanging As VistaPlusAlbaranesPorClienteRowChangeEventHandler

        ''' <summary>
        ''' Typed RowChanged event, raised by OnRowChanged.
        ''' </summary>
        Public Event VistaPlusAlbaranesPorClienteRowChanged As VistaPlusAlbaranesPorClienteRowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleting event, raised while the row is still readable.
        ''' </summary>
        Public Event VistaPlusAlbaranesPorClienteRowDeleting As VistaPlusAlbaranesPorClienteRowChangeEventHandler

        ''' <summary>
        ''' Typed RowDeleted event, raised after the row has entered the Deleted state.
        ''' </summary>
        Public Event VistaPlusAlbaranesPorClienteRowDeleted As VistaPlusAlbaranesPorClienteRowChangeEventHandler

        ''' <summary>
        ''' Adds a row created by NewVistaPlusAlbaranesPorClienteRow. A row from another table, or
        ''' one already added, throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddVistaPlusAlbaranesPorClienteRow(ByVal row As VistaPlusAlbaranesPorClienteRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a row from sixteen Object values. With every column typed Object, no
        ''' conversion happens, so a value of any type, DBNull included, is stored as passed.
        ''' </summary>
        Public Overloads Function AddVistaPlusAlbaranesPorClienteRow( _
                    ByVal Codigo_Cliente As Object,  _
                    ByVal Fecha_Albaran As Object,  _
                    ByVal Facturado As Object,  _
                    ByVal Nombre_Cliente As Object,  _
                    ByVal Articulo As Object,  _
                    ByVal Descripcion As Object,  _
                    ByVal Codigo_Marca As Object,  _
                    ByVal CodFamilia As Object,  _
                    ByVal CodSubfamilia As Object,  _
                    ByVal Unidades As Object,  _
                    ByVal Total As Object,  _
                    ByVal Serie As Object,  _
                    ByVal Num_Albaran As Object,  _
                    ByVal Linea As Object,  _
                    ByVal Precio As Object,  _
                    ByVal Dto1 As Object) As VistaPlusAlbaranesPorClienteRow
            ' NewRow goes through NewRowFromBuilder, so the result is already a
            ' VistaPlusAlbaranesPorClienteRow.
            Dim rowVistaPlusAlbaranesPorClienteRow As VistaPlusAlbaranesPorClienteRow = CType(Me.NewRow,VistaPlusAlbaranesPorClienteRow)
            ' The order is Codigo_Cliente, Fecha_Albaran, Facturado, Nombre_Cliente, Articulo,
            ' Descripcion, Codigo_Marca, CodFamilia, CodSubfamilia, Unidades, Total, Serie,
            ' Num_Albaran, Linea, Precio, Dto1, the same as in InitClass.
            Dim columnValuesArray() As Object = New Object() {Codigo_Cliente, Fecha_Albaran, Facturado, Nombre_Cliente, Articulo, Descripcion, Codigo_Marca, CodFamilia, CodSubfamilia, Unidades, Total, Serie, Num_Albaran, Linea, Precio, Dto1}
            ' Assigns all sixteen columns by position.
            rowVistaPlusAlbaranesPorClienteRow.ItemArray = columnValuesArray
            ' Raises RowChanging and RowChanged with the Add action.
            Me.Rows.Add(rowVistaPlusAlbaranesPorClienteRow)
            ' Returns the added row.
            Return rowVistaPlusAlbaranesPorClienteRow
        End Function

        ''' <summary>
        ''' Schema-only typed copy with its column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' CreateInstance makes the base clone this class, so the cast succeeds.
            Dim cln As VistaPlusAlbaranesPorClienteDataTable = CType(MyBase.Clone,VistaPlusAlbaranesPorClienteDataTable)
            ' Rebinds the clone's sixteen column fields by name.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create new instances of this table type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaPlusAlbaranesPorClienteDataTable()
        End Function

        ''' <summary>
        ''' Reassigns each column field by name; a missing name leaves Nothing and breaks the
        ''' matching row property.
        ''' </summary>
        Friend Sub InitVars()
            ' Lookups follow InitClass order.
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnFacturado = MyBase.Columns("Facturado")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigo_Marca = MyBase.Columns("Codigo_Marca")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnCodSubfamilia = MyBase.Columns("CodSubfamilia")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto1 = MyBase.Columns("Dto1")
        End Sub

        ''' <summary>
        ''' Creates the sixteen columns, all of type Object, with no expression and element mapping.
        ''' It sets no key, unique constraint or AllowDBNull, so every column accepts DBNull and
        ''' duplicate rows are allowed.
        ''' </summary>
        Private Sub InitClass()
            ' GetType(Object) means any value is stored without conversion; Nothing as the
            ' expression makes it a plain stored column.
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            ' Columns get ordinals in the order they are added, which fixes the ItemArray
            ' positions.
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnFacturado = New Global.System.Data.DataColumn("Facturado", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturado)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigo_Marca = New Global.System.Data.DataColumn("Codigo_Marca", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Marca)
            ' CodFamilia is added eighth, so it is position 7 in the value array.
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            ' Dto1 is the last column, position 15.
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
        End Sub

        ''' <summary>
        ''' Returns a detached, typed row with this table's schema; pass it to
        ''' AddVistaPlusAlbaranesPorClienteRow to attach it.
        ''' </summary>
        Public Function NewVistaPlusAlbaranesPorClienteRow() As VistaPlusAlbaranesPorClienteRow
            Return CType(Me.NewRow,VistaPlusAlbaranesPorClienteRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, which is why rows of this table are always the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaPlusAlbaranesPorClienteRow(builder)
        End Function

        ''' <summary>
        ''' The base DataTable uses this type when it allocates row arrays, so arrays it returns,
        ''' such as from Select, can be cast to arrays of this row type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaPlusAlbaranesPorClienteRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so untyped RowChanged handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raises the base RowChanged event.
            MyBase.OnRowChanged(e)
            ' The cast holds because every row of this table comes from NewRowFromBuilder.
            RaiseEvent VistaPlusAlbaranesPorClienteRowChanged(Me, New VistaPlusAlbaranesPorClienteRowChangeEvent(CType(e.Row,VistaPlusAlbaranesPorClienteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before a change is committed; an exception from a handler reaches the code that
        ''' made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Typed RowChanging, raised after the untyped one.
            RaiseEvent VistaPlusAlbaranesPorClienteRowChanging(Me, New VistaPlusAlbaranesPorClienteRowChangeEvent(CType(e.Row,VistaPlusAlbaranesPorClienteRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is already Deleted here, so handlers must read the Original version of its
        ''' values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Typed RowDeleted event.
            RaiseEvent VistaPlusAlbaranesPorClienteRowDeleted(Me, New VistaPlusAlbaranesPorClienteRowChangeEvent(CType(e.Row,VistaPlusAlbaranesPorClienteRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row can still be read here, and an exception stops the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaPlusAlbaranesPorClienteRowDeleting(Me, New VistaPlusAlbaranesPorClienteRowChangeEvent(CType(e.Row,VistaPlusAlbaranesPorClienteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, as Delete followed by AcceptChanges, leaving no Deleted row to
        ''' be saved later.
        ''' </summary>
        Public Sub RemoveVistaPlusAlbaranesPorClienteRow(ByVal row As VistaPlusAlbaranesPorClienteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaPlusAlbaranesPorClienteRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached by the constructor.
        ''' </summary>
        Private tableVistaPlusAlbaranesPorCliente As VistaPlusAlbaranesPorClienteDataTable

        ''' <summary>
        ''' Created by NewRowFromBuilder through the row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaPlusAlbaranesPorCliente = CType(Me.Table,VistaPlusAlbaranesPorClienteDataTable)
        End Sub

        ''' <summary>
        ''' Object-typed column: the getter returns whatever is stored. For a null value that is
        ''' DBNull.Value itself, so test IsCodigo_ClienteNull or compare with DBNull.Value before
        ''' converting.
        ''' </summary>
        Public Property Codigo_Cliente() As Object
            Get
                Try 
                    ' CType to Object performs no conversion.
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.Codigo_ClienteColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores any object, including DBNull.Value.
                Me(Me.tableVistaPlusAlbaranesPorCliente.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Albaran arrives as an Object; callers must convert it to Date themselves.
        ''' </summary>
        Public Property Fecha_Albaran() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.Fecha_AlbaranColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Albaran' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.Fecha_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Facturado is Object-typed, so code expecting Boolean must convert it.
        ''' </summary>
        Public Property Facturado() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.FacturadoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturado' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.FacturadoColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.Nombre_ClienteColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Articulo() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.ArticuloColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.DescripcionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.DescripcionColumn) = value
            End Set
        End Property

        Public Property Codigo_Marca() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.Codigo_MarcaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Marca' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.Codigo_MarcaColumn) = value
            End Set
        End Property

        Public Property CodFamilia() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.CodFamiliaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.CodFamiliaColumn) = value
            End Set
        End Property

        Public Property CodSubfamilia() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.CodSubfamiliaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSubfamilia' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.CodSubfamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades is returned as stored; arithmetic needs a conversion first.
        ''' </summary>
        Public Property Unidades() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.UnidadesColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total is returned as an Object.
        ''' </summary>
        Public Property Total() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.TotalColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Serie is an Object here, unlike the String-typed Serie of the header and lines tables.
        ''' </summary>
        Public Property Serie() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.SerieColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Albaran() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.Num_AlbaranColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Albaran' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Linea() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.LineaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.LineaColumn) = value
            End Set
        End Property

        Public Property Precio() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.PrecioColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto1() As Object
            Get
                Try 
                    Return CType(Me(Me.tableVistaPlusAlbaranesPorCliente.Dto1Column),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'VistaPlusAlbaranesPorCliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaPlusAlbaranesPorCliente.Dto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the column holds DBNull.
        ''' </summary>
        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.Codigo_ClienteColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Codigo_Cliente; assigning DBNull.Value through the property does the
        ''' same here, because the column is Object-typed.
        ''' </summary>
        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Fecha_Albaran.
        ''' </summary>
        Public Function IsFecha_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.Fecha_AlbaranColumn)
        End Function

        Public Sub SetFecha_AlbaranNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.Fecha_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Facturado.
        ''' </summary>
        Public Function IsFacturadoNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.FacturadoColumn)
        End Function

        Public Sub SetFacturadoNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.FacturadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.Codigo_MarcaColumn)
        End Function

        Public Sub SetCodigo_MarcaNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.Codigo_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for CodFamilia.
        ''' </summary>
        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.CodSubfamiliaColumn)
        End Function

        Public Sub SetCodSubfamiliaNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.CodSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Serie.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.Num_AlbaranColumn)
        End Function

        Public Sub SetNum_AlbaranNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.Num_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableVistaPlusAlbaranesPorCliente.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Dto1, the last column.
        ''' </summary>
        Public Function IsDto1Null() As Boolean
            Return Me.IsNull(Me.tableVistaPlusAlbaranesPorCliente.Dto1Column)
        End Function

        ''' <summary>
        ''' Clears Dto1 to DBNull.
        ''' </summary>
        Public Sub SetDto1Null()
            Me(Me.tableVistaPlusAlbaranesPorCliente.Dto1Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for VistaPlusAlbaranesPorCliente rows: the typed row and its action.
    ''' </summary>
    Public Class VistaPlusAlbaranesPorClienteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaPlusAlbaranesPorClienteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built in each of the table's four row-event overrides.
        ''' </summary>
        Public Sub New(ByVal row As VistaPlusAlbaranesPorClienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaPlusAlbaranesPorClienteRow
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

    Partial Public Class AlbaranesVenta_SubLineas_StockDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVenta_SubLineas_StockRow)
        ''' <summary>
        ''' Cached columns of the stock sub-line table, eleven in all.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Albaran As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        ''' <summary>
        ''' SubLinea extends the line key (Serie, Num_Albaran, Linea) with a fourth number.
        ''' </summary>
        Private columnSubLinea As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        ''' <summary>
        ''' Articulo_Trazabilidad is a Boolean column.
        ''' </summary>
        Private columnArticulo_Trazabilidad As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Standalone constructor; the name set here is what the dataset's InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "AlbaranesVenta_SubLineas_Stock"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix and capacity, and copies CaseSensitive, Locale and Namespace only
        ''' when they differ from the source's dataset; the source must be in a dataset.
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
        ''' Serie, Num_Albaran and Linea are the child columns of the relation from the lines table.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' SubLinea numbers sub-lines within a line.
        ''' </summary>
        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        ''' <summary>
        ''' Articulo_Trazabilidad is a Boolean flag.
        ''' </summary>
        Public ReadOnly Property Articulo_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' Row count, including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; an out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesVenta_SubLineas_StockRow
            Get
                Return CType(Me.Rows(index),AlbaranesVenta_SubLineas_StockRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging event, raised after the untyped handlers.
        ''' </summary>
        Public Event AlbaranesVenta_SubLineas_StockRowChanging As AlbaranesVenta_SubLineas_StockRowChangeEventHandler

        Public Event AlbaranesVenta_SubLineas_StockRowChanged As AlbaranesVenta_SubLineas_StockRowChangeEventHandler

        Public Event AlbaranesVenta_SubLineas_StockRowDeleting As AlbaranesVenta_SubLineas_StockRowChangeEventHandler

        Public Event AlbaranesVenta_SubLineas_StockRowDeleted As AlbaranesVenta_SubLineas_StockRowChangeEventHandler

        ''' <summary>
        ''' Adds a row created by NewAlbaranesVenta_SubLineas_StockRow; a row already in a table
        ''' throws.
        ''' </summary>
        Public Overloads Sub AddAlbaranesVenta_SubLineas_StockRow(ByVal row As AlbaranesVenta_SubLineas_StockRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a sub-line from eleven values, in column order from Serie to Fecha.
        ''' Nothing checks that a line with the same Serie, Num_Albaran and Linea exists, since the
        ''' relation creates no constraint.
        ''' </summary>
        Public Overloads Function AddAlbaranesVenta_SubLineas_StockRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal SubLinea As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Lote As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Fecha As Date) As AlbaranesVenta_SubLineas_StockRow
            ' The row is typed because NewRow goes through NewRowFromBuilder.
            Dim rowAlbaranesVenta_SubLineas_StockRow As AlbaranesVenta_SubLineas_StockRow = CType(Me.NewRow,AlbaranesVenta_SubLineas_StockRow)
            ' Order matches InitClass: Serie, Num_Albaran, Linea, SubLinea, Almacen, Articulo,
            ' Unidades, Articulo_Trazabilidad, Lote, Descripcion, Fecha.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Albaran, Linea, SubLinea, Almacen, Articulo, Unidades, Articulo_Trazabilidad, Lote, Descripcion, Fecha}
            ' Each value is converted to its column type; a failure throws and the row is not
            ' added.
            rowAlbaranesVenta_SubLineas_StockRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action.
            Me.Rows.Add(rowAlbaranesVenta_SubLineas_StockRow)
            Return rowAlbaranesVenta_SubLineas_StockRow
        End Function

        ''' <summary>
        ''' Schema-only typed copy with its column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbaranesVenta_SubLineas_StockDataTable = CType(MyBase.Clone,AlbaranesVenta_SubLineas_StockDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone create this class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesVenta_SubLineas_StockDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the eleven column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnArticulo_Trazabilidad = MyBase.Columns("Articulo_Trazabilidad")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        ''' <summary>
        ''' Creates the eleven columns with explicit types. It sets no primary key, unique
        ''' constraint or AllowDBNull, so all columns accept DBNull and duplicate sub-lines are
        ''' accepted.
        ''' </summary>
        Private Sub InitClass()
            ' Serie is a String, matching the lines' Serie, as the relation requires.
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            ' Num_Albaran is Decimal, matching the parent column type.
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            ' SubLinea is Decimal and takes no part in the relation.
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            ' Boolean column.
            Me.columnArticulo_Trazabilidad = New Global.System.Data.DataColumn("Articulo_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Trazabilidad)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' Fecha is a Date column, the last added.
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
        End Sub

        ''' <summary>
        ''' Returns a detached sub-line to fill and then add.
        ''' </summary>
        Public Function NewAlbaranesVenta_SubLineas_StockRow() As AlbaranesVenta_SubLineas_StockRow
            Return CType(Me.NewRow,AlbaranesVenta_SubLineas_StockRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table the typed sub-line class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesVenta_SubLineas_StockRow(builder)
        End Function

        ''' <summary>
        ''' The base DataTable uses this type for the row arrays it allocates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesVenta_SubLineas_StockRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged handlers run first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The cast is safe because rows come from NewRowFromBuilder.
            RaiseEvent AlbaranesVenta_SubLineas_StockRowChanged(Me, New AlbaranesVenta_SubLineas_StockRowChangeEvent(CType(e.Row,AlbaranesVenta_SubLineas_StockRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from a handler reaches the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AlbaranesVenta_SubLineas_StockRowChanging(Me, New AlbaranesVenta_SubLineas_StockRowChangeEvent(CType(e.Row,AlbaranesVenta_SubLineas_StockRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is Deleted here; read its Original values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AlbaranesVenta_SubLineas_StockRowDeleted(Me, New AlbaranesVenta_SubLineas_StockRowChangeEvent(CType(e.Row,AlbaranesVenta_SubLineas_StockRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is still readable, and an exception stops the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AlbaranesVenta_SubLineas_StockRowDeleting(Me, New AlbaranesVenta_SubLineas_StockRowChangeEvent(CType(e.Row,AlbaranesVenta_SubLineas_StockRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted row for a later save.
        ''' </summary>
        Public Sub RemoveAlbaranesVenta_SubLineas_StockRow(ByVal row As AlbaranesVenta_SubLineas_StockRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AlbaranesVenta_SubLineas_StockRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableAlbaranesVenta_SubLineas_Stock As AlbaranesVenta_SubLineas_StockDataTable

        ''' <summary>
        ''' Created through the table's row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranesVenta_SubLineas_Stock = CType(Me.Table,AlbaranesVenta_SubLineas_StockDataTable)
        End Sub

        ''' <summary>
        ''' Nullable String: DBNull makes the cast throw, and the error is rethrown as
        ''' StrongTypingException; call IsSerieNull first.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    ' The cast is the only statement inside the Try.
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException becomes the InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the String as given.
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Decimal key part; check IsNum_AlbaranNull first.
        ''' </summary>
        Public Property Num_Albaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.Num_AlbaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Albaran' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubLinea is nullable like the other columns.
        ''' </summary>
        Public Property SubLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.SubLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLinea' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.SubLineaColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.AlmacenColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades is nullable; no check ties it to the parent line's Unidades.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value raises StrongTypingException instead of returning False.
        ''' </summary>
        Public Property Articulo_Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.Articulo_TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Trazabilidad' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.Articulo_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lote is a String; DBNull raises StrongTypingException.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.LoteColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha is a Date; DBNull raises StrongTypingException.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_SubLineas_Stock.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'AlbaranesVenta_SubLineas_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_SubLineas_Stock.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for Serie, a relation key column.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.SerieColumn)
        End Function

        ''' <summary>
        ''' Clearing Serie leaves the sub-line without a matching parent line.
        ''' </summary>
        Public Sub SetSerieNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.Num_AlbaranColumn)
        End Function

        Public Sub SetNum_AlbaranNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.Num_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for SubLinea.
        ''' </summary>
        Public Function IsSubLineaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.SubLineaColumn)
        End Function

        Public Sub SetSubLineaNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.SubLineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.Articulo_TrazabilidadColumn)
        End Function

        Public Sub SetArticulo_TrazabilidadNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.Articulo_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Lote.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Fecha.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_SubLineas_Stock.FechaColumn)
        End Function

        ''' <summary>
        ''' Clears Fecha to DBNull.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableAlbaranesVenta_SubLineas_Stock.FechaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for stock sub-line rows: the typed row and its action.
    ''' </summary>
    Public Class AlbaranesVenta_SubLineas_StockRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AlbaranesVenta_SubLineas_StockRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As AlbaranesVenta_SubLineas_StockRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As AlbaranesVenta_SubLineas_StockRow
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

    Partial Public Class AlbaranesVenta_Sublineas_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVenta_Sublineas_TyCRow)
        ''' <summary>
        ''' Cached columns of the TyC sub-line table, ten in all.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Albaran As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        ''' <summary>
        ''' D1, D2 and D3 are Decimal columns.
        ''' </summary>
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Standalone constructor; the table name below is the key InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Spelled "Sublineas" with a lower-case l, and must match the lookup in the dataset's
            ' InitVars.
            Me.TableName = "AlbaranesVenta_Sublineas_TyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix and capacity, and copies CaseSensitive, Locale and Namespace only
        ''' where they differ from the source's dataset; the source must be in a dataset.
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
        ''' Serie, Num_Albaran and Linea are plain columns here; no relation uses them.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' Accessors for the Decimal columns D1, D2 and D3.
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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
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
        ''' Row count, including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; an out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesVenta_Sublineas_TyCRow
            Get
                Return CType(Me.Rows(index),AlbaranesVenta_Sublineas_TyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging event, raised after the untyped handlers.
        ''' </summary>
        Public Event AlbaranesVenta_Sublineas_TyCRowChanging As AlbaranesVenta_Sublineas_TyCRowChangeEventHandler

        Public Event AlbaranesVenta_Sublineas_TyCRowChanged As AlbaranesVenta_Sublineas_TyCRowChangeEventHandler

        Public Event AlbaranesVenta_Sublineas_TyCRowDeleting As AlbaranesVenta_Sublineas_TyCRowChangeEventHandler

        Public Event AlbaranesVenta_Sublineas_TyCRowDeleted As AlbaranesVenta_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewAlbaranesVenta_Sublineas_TyCRow; a row already in a table throws.
        ''' </summary>
        Public Overloads Sub AddAlbaranesVenta_Sublineas_TyCRow(ByVal row As AlbaranesVenta_Sublineas_TyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a row from ten values in column order: Serie, Num_Albaran, Linea,
        ''' Articulo, D1, D2, D3, Unidades, Almacen, Fecha.
        ''' </summary>
        Public Overloads Function AddAlbaranesVenta_Sublineas_TyCRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Fecha As Date) As AlbaranesVenta_Sublineas_TyCRow
            ' The row is typed because NewRow goes through NewRowFromBuilder.
            Dim rowAlbaranesVenta_Sublineas_TyCRow As AlbaranesVenta_Sublineas_TyCRow = CType(Me.NewRow,AlbaranesVenta_Sublineas_TyCRow)
            ' D1, D2 and D3 sit at positions 4 to 6; swapping them is not caught.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Albaran, Linea, Articulo, D1, D2, D3, Unidades, Almacen, Fecha}
            rowAlbaranesVenta_Sublineas_TyCRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action.
            Me.Rows.Add(rowAlbaranesVenta_Sublineas_TyCRow)
            Return rowAlbaranesVenta_Sublineas_TyCRow
        End Function

        ''' <summary>
        ''' Schema-only typed copy with its column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbaranesVenta_Sublineas_TyCDataTable = CType(MyBase.Clone,AlbaranesVenta_Sublineas_TyCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone create this class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesVenta_Sublineas_TyCDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the ten column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        ''' <summary>
        ''' Creates the ten columns with explicit types. It sets no key or AllowDBNull, so every
        ''' column accepts DBNull and duplicates are allowed.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            ' D1 is Decimal; D2 and D3 below follow the same form.
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            ' Fecha is a Date column, the last added.
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row.
        ''' </summary>
        Public Function NewAlbaranesVenta_Sublineas_TyCRow() As AlbaranesVenta_Sublineas_TyCRow
            Return CType(Me.NewRow,AlbaranesVenta_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesVenta_Sublineas_TyCRow(builder)
        End Function

        ''' <summary>
        ''' The base DataTable uses this type for the row arrays it allocates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesVenta_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Untyped handlers run before the typed RowChanged event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AlbaranesVenta_Sublineas_TyCRowChanged(Me, New AlbaranesVenta_Sublineas_TyCRowChangeEvent(CType(e.Row,AlbaranesVenta_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from a handler reaches the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AlbaranesVenta_Sublineas_TyCRowChanging(Me, New AlbaranesVenta_Sublineas_TyCRowChangeEvent(CType(e.Row,AlbaranesVenta_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is Deleted here; read its Original values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AlbaranesVenta_Sublineas_TyCRowDeleted(Me, New AlbaranesVenta_Sublineas_TyCRowChangeEvent(CType(e.Row,AlbaranesVenta_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is still readable, and an exception stops the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AlbaranesVenta_Sublineas_TyCRowDeleting(Me, New AlbaranesVenta_Sublineas_TyCRowChangeEvent(CType(e.Row,AlbaranesVenta_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted row for a later save.
        ''' </summary>
        Public Sub RemoveAlbaranesVenta_Sublineas_TyCRow(ByVal row As AlbaranesVenta_Sublineas_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AlbaranesVenta_Sublineas_TyCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableAlbaranesVenta_Sublineas_TyC As AlbaranesVenta_Sublineas_TyCDataTable

        ''' <summary>
        ''' Created through the table's row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranesVenta_Sublineas_TyC = CType(Me.Table,AlbaranesVenta_Sublineas_TyCDataTable)
        End Sub

        ''' <summary>
        ''' Nullable String; DBNull raises StrongTypingException, so call IsSerieNull first.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Albaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.Num_AlbaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Albaran' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Decimal; DBNull raises StrongTypingException.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.D1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same null handling as D1.
        ''' </summary>
        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.D2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same null handling as D1.
        ''' </summary>
        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades is a nullable Decimal.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.UnidadesColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha is a nullable Date.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranesVenta_Sublineas_TyC.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'AlbaranesVenta_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranesVenta_Sublineas_TyC.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for Serie.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.SerieColumn)
        End Function

        ''' <summary>
        ''' Clears Serie to DBNull.
        ''' </summary>
        Public Sub SetSerieNull()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.Num_AlbaranColumn)
        End Function

        Public Sub SetNum_AlbaranNull()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.Num_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for D1.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranesVenta_Sublineas_TyC.FechaColumn)
        End Function

        ''' <summary>
        ''' Clears Fecha to DBNull.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableAlbaranesVenta_Sublineas_TyC.FechaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for TyC sub-line rows: the typed row and its action.
    ''' </summary>
    Public Class AlbaranesVenta_Sublineas_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AlbaranesVenta_Sublineas_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As AlbaranesVenta_Sublineas_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As AlbaranesVenta_Sublineas_TyCRow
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
    ''' Handler signature for the traspaso table's four row events.
    ''' </summary>
    Public Delegate Sub VistaAlbaranesVentaTraspasoRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaAlbaranesVentaTraspasoRowChangeEvent)

    Partial Public Class VistaAlbaranesVentaTraspasoDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaAlbaranesVentaTraspasoRow)
        ''' <summary>
        ''' Cached columns of the traspaso table, ten in all.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Albaran As Global.System.Data.DataColumn
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        Private columnTotal_Albaran As Global.System.Data.DataColumn
        Private columnDelegacion As Global.System.Data.DataColumn
        Private columnNombre_Delegacion As Global.System.Data.DataColumn
        ''' <summary>
        ''' TieneError is a Boolean column.
        ''' </summary>
        Private columnTieneError As Global.System.Data.DataColumn
        ''' <summary>
        ''' Indice is a Decimal column.
        ''' </summary>
        Private columnIndice As Global.System.Data.DataColumn

        ''' <summary>
        ''' Standalone constructor; the name below is the key the dataset's InitVars uses.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Must stay "VistaAlbaranesVentaTraspaso" to match the dataset's lookup.
            Me.TableName = "VistaAlbaranesVentaTraspaso"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix and capacity, and copies CaseSensitive, Locale and Namespace only
        ''' where they differ from the source's dataset; the source must be in a dataset.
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
        ''' Serie and Num_Albaran are plain columns; no relation uses them.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Fecha_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Albaran
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property Total_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Albaran
            End Get
        End Property

        Public ReadOnly Property DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegacion
            End Get
        End Property

        Public ReadOnly Property Nombre_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Delegacion
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the Boolean TieneError column.
        ''' </summary>
        Public ReadOnly Property TieneErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTieneError
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the Decimal Indice column.
        ''' </summary>
        Public ReadOnly Property IndiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice
            End Get
        End Property

        ''' <summary>
        ''' Row count, including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; an out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaAlbaranesVentaTraspasoRow
            Get
                Return CType(Me.Rows(index),VistaAlbaranesVentaTraspasoRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed RowChanging event, raised after the untyped handlers.
        ''' </summary>
        Public Event VistaAlbaranesVentaTraspasoRowChanging As VistaAlbaranesVentaTraspasoRowChangeEventHandler

        Public Event VistaAlbaranesVentaTraspasoRowChanged As VistaAlbaranesVentaTraspasoRowChangeEventHandler

        Public Event VistaAlbaranesVentaTraspasoRowDeleting As VistaAlbaranesVentaTraspasoRowChangeEventHandler

        Public Event VistaAlbaranesVentaTraspasoRowDeleted As VistaAlbaranesVentaTraspasoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewVistaAlbaranesVentaTraspasoRow; a row already in a table throws.
        ''' </summary>
        Public Overloads Sub AddVistaAlbaranesVentaTraspasoRow(ByVal row As VistaAlbaranesVentaTraspasoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a row from ten values in column order, Serie first and Indice last.
        ''' </summary>
        Public Overloads Function AddVistaAlbaranesVentaTraspasoRow(ByVal Serie As String, ByVal Num_Albaran As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Fecha_Albaran As Date, ByVal Nombre_Cliente As String, ByVal Total_Albaran As Decimal, ByVal Delegacion As Decimal, ByVal Nombre_Delegacion As String, ByVal TieneError As Boolean, ByVal Indice As Decimal) As VistaAlbaranesVentaTraspasoRow
            ' The row is typed because NewRow goes through NewRowFromBuilder.
            Dim rowVistaAlbaranesVentaTraspasoRow As VistaAlbaranesVentaTraspasoRow = CType(Me.NewRow,VistaAlbaranesVentaTraspasoRow)
            ' The order matches InitClass; TieneError is position 8 and Indice position 9.
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Albaran, Codigo_Cliente, Fecha_Albaran, Nombre_Cliente, Total_Albaran, Delegacion, Nombre_Delegacion, TieneError, Indice}
            rowVistaAlbaranesVentaTraspasoRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action.
            Me.Rows.Add(rowVistaAlbaranesVentaTraspasoRow)
            Return rowVistaAlbaranesVentaTraspasoRow
        End Function

        ''' <summary>
        ''' Schema-only typed copy with its column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaAlbaranesVentaTraspasoDataTable = CType(MyBase.Clone,VistaAlbaranesVentaTraspasoDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone create this class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaAlbaranesVentaTraspasoDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the ten column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnTotal_Albaran = MyBase.Columns("Total_Albaran")
            Me.columnDelegacion = MyBase.Columns("Delegacion")
            Me.columnNombre_Delegacion = MyBase.Columns("Nombre_Delegacion")
            Me.columnTieneError = MyBase.Columns("TieneError")
            Me.columnIndice = MyBase.Columns("Indice")
        End Sub

        ''' <summary>
        ''' Creates the ten columns with explicit types. It sets no key or AllowDBNull, so every
        ''' column accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnTotal_Albaran = New Global.System.Data.DataColumn("Total_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Albaran)
            Me.columnDelegacion = New Global.System.Data.DataColumn("Delegacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelegacion)
            Me.columnNombre_Delegacion = New Global.System.Data.DataColumn("Nombre_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Delegacion)
            ' TieneError is Boolean.
            Me.columnTieneError = New Global.System.Data.DataColumn("TieneError", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneError)
            ' Indice is Decimal, the last column.
            Me.columnIndice = New Global.System.Data.DataColumn("Indice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row.
        ''' </summary>
        Public Function NewVistaAlbaranesVentaTraspasoRow() As VistaAlbaranesVentaTraspasoRow
            Return CType(Me.NewRow,VistaAlbaranesVentaTraspasoRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaAlbaranesVentaTraspasoRow(builder)
        End Function

        ''' <summary>
        ''' The base DataTable uses this type for the row arrays it allocates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaAlbaranesVentaTraspasoRow)
        End Function

        ''' <summary>
        ''' Untyped handlers run before the typed RowChanged event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaAlbaranesVentaTraspasoRowChanged(Me, New VistaAlbaranesVentaTraspasoRowChangeEvent(CType(e.Row,VistaAlbaranesVentaTraspasoRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from a handler reaches the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaAlbaranesVentaTraspasoRowChanging(Me, New VistaAlbaranesVentaTraspasoRowChangeEvent(CType(e.Row,VistaAlbaranesVentaTraspasoRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is Deleted here; read its Original values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaAlbaranesVentaTraspasoRowDeleted(Me, New VistaAlbaranesVentaTraspasoRowChangeEvent(CType(e.Row,VistaAlbaranesVentaTraspasoRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is still readable, and an exception stops the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaAlbaranesVentaTraspasoRowDeleting(Me, New VistaAlbaranesVentaTraspasoRowChangeEvent(CType(e.Row,VistaAlbaranesVentaTraspasoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted row for a later save.
        ''' </summary>
        Public Sub RemoveVistaAlbaranesVentaTraspasoRow(ByVal row As VistaAlbaranesVentaTraspasoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaAlbaranesVentaTraspasoRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableVistaAlbaranesVentaTraspaso As VistaAlbaranesVentaTraspasoDataTable

        ''' <summary>
        ''' Created through the table's row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaAlbaranesVentaTraspaso = CType(Me.Table,VistaAlbaranesVentaTraspasoDataTable)
        End Sub

        ''' <summary>
        ''' Nullable String; DBNull raises StrongTypingException, so call IsSerieNull first.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' In this class each null test and setter follows its own property rather than being
        ''' grouped at the end.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.SerieColumn)
        End Function

        ''' <summary>
        ''' Clears Serie to DBNull.
        ''' </summary>
        Public Sub SetSerieNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal; DBNull raises StrongTypingException.
        ''' </summary>
        Public Property Num_Albaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.Num_AlbaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Albaran' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Function IsNum_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.Num_AlbaranColumn)
        End Function

        Public Sub SetNum_AlbaranNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.Num_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha_Albaran() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.Fecha_AlbaranColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Albaran' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.Fecha_AlbaranColumn) = value
            End Set
        End Property

        Public Function IsFecha_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.Fecha_AlbaranColumn)
        End Function

        Public Sub SetFecha_AlbaranNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.Fecha_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Total_Albaran is stored here on its own and is not read from the header table.
        ''' </summary>
        Public Property Total_Albaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.Total_AlbaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Albaran' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.Total_AlbaranColumn) = value
            End Set
        End Property

        Public Function IsTotal_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.Total_AlbaranColumn)
        End Function

        Public Sub SetTotal_AlbaranNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.Total_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Delegacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.DelegacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Delegacion' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.DelegacionColumn) = value
            End Set
        End Property

        Public Function IsDelegacionNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.DelegacionColumn)
        End Function

        Public Sub SetDelegacionNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nombre_Delegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.Nombre_DelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Delegacion' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.Nombre_DelegacionColumn) = value
            End Set
        End Property

        Public Function IsNombre_DelegacionNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.Nombre_DelegacionColumn)
        End Function

        Public Sub SetNombre_DelegacionNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.Nombre_DelegacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A DBNull value raises StrongTypingException instead of returning False.
        ''' </summary>
        Public Property TieneError() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.TieneErrorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TieneError' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.TieneErrorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for TieneError.
        ''' </summary>
        Public Function IsTieneErrorNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.TieneErrorColumn)
        End Function

        ''' <summary>
        ''' Clears TieneError to DBNull, which differs from storing False.
        ''' </summary>
        Public Sub SetTieneErrorNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.TieneErrorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal; DBNull raises StrongTypingException.
        ''' </summary>
        Public Property Indice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesVentaTraspaso.IndiceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice' in table 'VistaAlbaranesVentaTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesVentaTraspaso.IndiceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for Indice.
        ''' </summary>
        Public Function IsIndiceNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesVentaTraspaso.IndiceColumn)
        End Function

        ''' <summary>
        ''' Clears Indice to DBNull.
        ''' </summary>
        Public Sub SetIndiceNull()
            Me(Me.tableVistaAlbaranesVentaTraspaso.IndiceColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for traspaso rows: the typed row and its action.
    ''' </summary>
    Public Class VistaAlbaranesVentaTraspasoRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row the event concerns.
        ''' </summary>
        Private eventRow As VistaAlbaranesVentaTraspasoRow
        ''' <summary>
        ''' The action reported by the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the table's row-event overrides.
        ''' </summary>
        Public Sub New(ByVal row As VistaAlbaranesVentaTraspasoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' In deleted-row events the current values of this row cannot be read.
        ''' </summary>
        Public ReadOnly Property Row() As VistaAlbaranesVentaTraspasoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Add, Change, Delete or another DataRowAction.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
