Option Strict Off
Option Explicit On

' Typed DataSet DsEstadisticaEspecial, written in the designer's own shape;
' its tables and columns are those the POS's special statistics screens (SpecialStatisticsForm, Estadistica.Especial,
' OtherModelsStockForm) bind and read.
' DtVentas/DtVentasTres hold the sales lines their queries select; the brand, subfamily and article
' tables nest by the relations the grids' bands name.

Partial Public Class DsEstadisticaEspecial
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The eleven table fields cache the typed tables held in MyBase.Tables, so the typed
    ''' properties can return them without a lookup by name. InitClass fills them when it builds the
    ''' schema, and InitVars refills them from the collection after a clone or a removal. Each field
    ''' therefore refers to the table registered under its name, or is Nothing once no such table
    ''' remains.
    ''' </summary>
    Private tableDtVentas As DtVentasDataTable

    ''' <summary>
    ''' DtVentasTres carries the same eleven sales columns as DtVentas plus two String columns,
    ''' Temporada and Temporada_Activa. Neither sales table takes part in any of the six relations,
    ''' so their rows have no parent or child rows to navigate to.
    ''' </summary>
    Private tableDtVentasTres As DtVentasTresDataTable

    ''' <summary>
    ''' DtMarca1, DtSubFamilia1 and DtArticulos1 form the first three-level chain. A subfamily row
    ''' hangs under a brand row by equal Marca, and an article row hangs under a subfamily row by
    ''' equal Marca and Linea.
    ''' </summary>
    Private tableDtMarca1 As DtMarca1DataTable

    ''' <summary>
    ''' Middle level of the first chain: its primary key is the pair (Marca, Linea), which is both
    ''' what the brand relation reads on the child side and what the article relation reads on the
    ''' parent side.
    ''' </summary>
    Private tableDtSubFamilia1 As DtSubFamilia1DataTable

    ''' <summary>
    ''' Bottom level of the first chain; it has no key of its own, so it can hold several rows with
    ''' the same Marca and Linea under one subfamily.
    ''' </summary>
    Private tableDtArticulos1 As DtArticulos1DataTable

    ''' <summary>
    ''' DtMarcaDos, DtSubFamiliaDos and DtArticulosDos form the second chain, keyed the same way as
    ''' the first but carrying purchase units, sales, current stock and the Temp columns instead of
    ''' the profit columns.
    ''' </summary>
    Private tableDtMarcaDos As DtMarcaDosDataTable

    ''' <summary>
    ''' Second-chain subfamily table, keyed on (Marca, Linea) like DtSubFamilia1, so
    ''' FindByMarcaLinea works here too.
    ''' </summary>
    Private tableDtSubFamiliaDos As DtSubFamiliaDosDataTable

    ''' <summary>
    ''' Second-chain article table; besides the key-like columns it holds Definicion1, Definicion2,
    ''' D1, D2 and Temporada, and it has no primary key.
    ''' </summary>
    Private tableDtArticulosDos As DtArticulosDosDataTable

    ''' <summary>
    ''' DtMarcaTres, DtSubFamiliaTres and DtArticulosTres form the third chain, where each level
    ''' splits its sales amount into an ImpTemporada and an ImpFueraTemporada column next to the
    ''' UPC, PMC and profit columns.
    ''' </summary>
    Private tableDtMarcaTres As DtMarcaTresDataTable

    ''' <summary>
    ''' Third-chain subfamily table, keyed on (Marca, Linea); its child relation is the one
    ''' registered as DtSubFamiliaTres_DtArticulos11.
    ''' </summary>
    Private tableDtSubFamiliaTres As DtSubFamiliaTresDataTable

    ''' <summary>
    ''' Third-chain article table, the child side of DtSubFamiliaTres_DtArticulos11; like the other
    ''' article tables it has no key and accepts DBNull in Marca and Linea.
    ''' </summary>
    Private tableDtArticulosTres As DtArticulosTresDataTable

    ''' <summary>
    ''' The six relation fields mirror entries in MyBase.Relations, two per chain. The row classes
    ''' never read these fields: they find their relations by name through Table.ChildRelations and
    ''' Table.ParentRelations. The names given in InitClass therefore have to stay identical to the
    ''' strings used in the row classes.
    ''' </summary>
    Private relationDtMarca1_DtSubFamilia1 As Global.System.Data.DataRelation

    ''' <summary>
    ''' First-chain lower link: subfamily (Marca, Linea) to article (Marca, Linea).
    ''' </summary>
    Private relationDtSubFamilia1_DtArticulos1 As Global.System.Data.DataRelation

    ''' <summary>
    ''' Second-chain upper link: DtMarcaDos.Marca to DtSubFamiliaDos.Marca.
    ''' </summary>
    Private relationDtMarcaDos_DtSubFamiliaDos As Global.System.Data.DataRelation

    ''' <summary>
    ''' Second-chain lower link, pairing the two columns in the order Marca, Linea on both sides.
    ''' </summary>
    Private relationDtSubFamiliaDos_DtArticulosDos As Global.System.Data.DataRelation

    ''' <summary>
    ''' Third-chain upper link: DtMarcaTres.Marca to DtSubFamiliaTres.Marca.
    ''' </summary>
    Private relationDtMarcaTres_DtSubFamiliaTres As Global.System.Data.DataRelation

    ''' <summary>
    ''' Keep this relation's name exactly as "DtSubFamiliaTres_DtArticulos11". InitVars, InitClass,
    ''' DtSubFamiliaTresRow.GetDtArticulosTresRows and DtArticulosTresRow.DtSubFamiliaTresRow all
    ''' look it up by that string, and renaming it in one place alone breaks the navigation between
    ''' the third chain's subfamilies and articles.
    ''' </summary>
    Private relationDtSubFamiliaTres_DtArticulos11 As Global.System.Data.DataRelation

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts at IncludeSchema,
    ''' InitClass assigns the same value again through the property, and Clone copies the current
    ''' value onto the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the whole schema between BeginInit and EndInit so the tables and relations go in as
    ''' one initialization, then hooks SchemaChanged to both collections. The handler is attached
    ''' only after InitClass has run, so the Add calls made while building never reach it. From then
    ''' on, a table or relation removed through Tables or Relations makes the typed fields refresh
    ''' themselves.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, because SchemaChanged treats a removed
        ' table and a removed relation the same way: it re-reads all the cached fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the initialization opened above; the tables and relations added by
        ' InitClass are finalized here.
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The table properties are read-only and return the cached field, so a caller can fill or
    ''' clear a table but cannot swap in another one. Browsable(False) keeps them out of property
    ''' grids. DesignerSerializationVisibility.Content asks the designer to serialize what the table
    ''' contains rather than the reference to it.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtVentas() As DtVentasDataTable
        Get
            ' Returns Nothing after the DtVentas table has been removed from Tables, because
            ' SchemaChanged then reruns InitVars and the lookup by name no longer finds a table.
            Return Me.tableDtVentas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtVentasTres() As DtVentasTresDataTable
        Get
            ' Same pattern for the second sales table: the value follows the table registered as
            ' "DtVentasTres" and becomes Nothing if that table is removed.
            Return Me.tableDtVentasTres
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtMarca1() As DtMarca1DataTable
        Get
            ' Root table of the first chain. Its Marca column is the primary key, so
            ' DtMarca1.FindByMarca can locate a brand row, and each of its rows can list its
            ' subfamilies through GetDtSubFamilia1Rows.
            Return Me.tableDtMarca1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSubFamilia1() As DtSubFamilia1DataTable
        Get
            ' Subfamily level of the first chain; callers usually reach its rows either here or
            ' through DtMarca1Row.GetDtSubFamilia1Rows for one brand at a time.
            Return Me.tableDtSubFamilia1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtArticulos1() As DtArticulos1DataTable
        Get
            ' Article level of the first chain; this table has no FindBy method, so rows are
            ' reached by index, by iteration, or through DtSubFamilia1Row.GetDtArticulos1Rows.
            Return Me.tableDtArticulos1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtMarcaDos() As DtMarcaDosDataTable
        Get
            ' Root of the second chain, with a primary key on Marca.
            Return Me.tableDtMarcaDos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSubFamiliaDos() As DtSubFamiliaDosDataTable
        Get
            ' Second-chain subfamily table, keyed on (Marca, Linea).
            Return Me.tableDtSubFamiliaDos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtArticulosDos() As DtArticulosDosDataTable
        Get
            ' Second-chain article table, reached through DtSubFamiliaDosRow.GetDtArticulosDosRows
            ' or by iteration.
            Return Me.tableDtArticulosDos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtMarcaTres() As DtMarcaTresDataTable
        Get
            ' Root of the third chain, with a primary key on Marca.
            Return Me.tableDtMarcaTres
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSubFamiliaTres() As DtSubFamiliaTresDataTable
        Get
            ' Third-chain subfamily table, keyed on (Marca, Linea).
            Return Me.tableDtSubFamiliaTres
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtArticulosTres() As DtArticulosTresDataTable
        Get
            ' Third-chain article table, whose rows link to DtSubFamiliaTres through the relation
            ' named DtSubFamiliaTres_DtArticulos11.
            Return Me.tableDtArticulosTres
        End Get
    End Property

    ''' <summary>
    ''' Overridden so that the setting lives in this class's own field. With IncludeSchema the
    ''' schema is written along with the data when the dataset is serialized, so a reader can
    ''' rebuild the eleven tables from the stream itself.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Only stores the value; nothing here re-serializes or rebuilds the dataset when the
            ' mode changes.
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base property but returns the same collection. Tables added or removed through
    ''' it still raise the CollectionChanged event that the constructor hooked to SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same for relations: removing one through this collection reruns InitVars, so its cached
    ''' field becomes Nothing.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the full schema through InitClass inside BeginInit and EndInit when the base class
    ''' asks the derived dataset to initialize itself. Unlike the public constructor it does not
    ''' attach SchemaChanged. On an instance set up only this way, removing a table therefore leaves
    ''' the typed fields pointing at the removed object until InitVars is called.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' MyBase.Clone produces a new DsEstadisticaEspecial with the same schema and no rows. InitVars
    ''' then points the copy's typed fields at the tables and relations that the copy itself holds,
    ''' so cln.DtVentas returns the copy's table and not this instance's.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsEstadisticaEspecial = CType(MyBase.Clone,DsEstadisticaEspecial)
        ' Must run before the copy is returned; otherwise the copy's typed properties might not
        ' reflect the tables in its own collections.
        cln.InitVars
        ' Copied explicitly so that the copy serializes the same way this instance does.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shortcut for a full refresh: reloads the dataset's table and relation fields and, through
    ''' initTable True, each table's column fields as well.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads every table field by name from MyBase.Tables and every relation field from
    ''' Relations. A name no longer present gives Nothing, which is why each table's own InitVars
    ''' call is guarded. With initTable False only the dataset-level fields are refreshed, and the
    ''' tables keep their current column fields.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The CType succeeds only when the table registered under "DtVentas" is a
        ' DtVentasDataTable (or is missing, which gives Nothing). A plain DataTable added under
        ' that name would make this cast throw InvalidCastException.
        Me.tableDtVentas = CType(MyBase.Tables("DtVentas"),DtVentasDataTable)
        ' initTable decides whether the column fields inside each table are refreshed too; the
        ' check is repeated per table so a missing table is simply skipped.
        If (initTable = true) Then
            ' Guards the call below: when the table was removed the field is Nothing and there are
            ' no columns to rebind.
            If (Not (Me.tableDtVentas) Is Nothing) Then
                ' Rebinds the table's column fields to the columns now in its Columns collection,
                ' so accessors such as PLUColumn stay valid after a clone.
                Me.tableDtVentas.InitVars
            End If
        End If
        ' Same lookup for the second sales table, with the same Nothing guard below.
        Me.tableDtVentasTres = CType(MyBase.Tables("DtVentasTres"),DtVentasTresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtVentasTres) Is Nothing) Then
                Me.tableDtVentasTres.InitVars
            End If
        End If
        ' From here on the nine chain tables are re-read in the same order InitClass adds them:
        ' brand, subfamily and article for the first, second and third chains.
        Me.tableDtMarca1 = CType(MyBase.Tables("DtMarca1"),DtMarca1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtMarca1) Is Nothing) Then
                Me.tableDtMarca1.InitVars
            End If
        End If
        Me.tableDtSubFamilia1 = CType(MyBase.Tables("DtSubFamilia1"),DtSubFamilia1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSubFamilia1) Is Nothing) Then
                Me.tableDtSubFamilia1.InitVars
            End If
        End If
        Me.tableDtArticulos1 = CType(MyBase.Tables("DtArticulos1"),DtArticulos1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtArticulos1) Is Nothing) Then
                Me.tableDtArticulos1.InitVars
            End If
        End If
        Me.tableDtMarcaDos = CType(MyBase.Tables("DtMarcaDos"),DtMarcaDosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtMarcaDos) Is Nothing) Then
                Me.tableDtMarcaDos.InitVars
            End If
        End If
        Me.tableDtSubFamiliaDos = CType(MyBase.Tables("DtSubFamiliaDos"),DtSubFamiliaDosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSubFamiliaDos) Is Nothing) Then
                Me.tableDtSubFamiliaDos.InitVars
            End If
        End If
        Me.tableDtArticulosDos = CType(MyBase.Tables("DtArticulosDos"),DtArticulosDosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtArticulosDos) Is Nothing) Then
                Me.tableDtArticulosDos.InitVars
            End If
        End If
        Me.tableDtMarcaTres = CType(MyBase.Tables("DtMarcaTres"),DtMarcaTresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtMarcaTres) Is Nothing) Then
                Me.tableDtMarcaTres.InitVars
            End If
        End If
        Me.tableDtSubFamiliaTres = CType(MyBase.Tables("DtSubFamiliaTres"),DtSubFamiliaTresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSubFamiliaTres) Is Nothing) Then
                Me.tableDtSubFamiliaTres.InitVars
            End If
        End If
        Me.tableDtArticulosTres = CType(MyBase.Tables("DtArticulosTres"),DtArticulosTresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtArticulosTres) Is Nothing) Then
                Me.tableDtArticulosTres.InitVars
            End If
        End If
        ' Relations are read after all the tables. Relations(name) gives Nothing for a relation no
        ' longer in the collection, so after a removal the matching field holds Nothing while the
        ' remaining ones are refreshed.
        Me.relationDtMarca1_DtSubFamilia1 = Me.Relations("DtMarca1_DtSubFamilia1")
        Me.relationDtSubFamilia1_DtArticulos1 = Me.Relations("DtSubFamilia1_DtArticulos1")
        Me.relationDtMarcaDos_DtSubFamiliaDos = Me.Relations("DtMarcaDos_DtSubFamiliaDos")
        Me.relationDtSubFamiliaDos_DtArticulosDos = Me.Relations("DtSubFamiliaDos_DtArticulosDos")
        ' Third-chain upper relation; its partner below uses the name ending in "Articulos11".
        Me.relationDtMarcaTres_DtSubFamiliaTres = Me.Relations("DtMarcaTres_DtSubFamiliaTres")
        ' Must match the name used in InitClass exactly, or this field is left Nothing even though
        ' the relation exists.
        Me.relationDtSubFamiliaTres_DtArticulos11 = Me.Relations("DtSubFamiliaTres_DtArticulos11")
    End Sub

    ''' <summary>
    ''' Defines the dataset's identity and the whole schema in a fixed order: dataset properties,
    ''' then the eleven tables, then the six relations. Each relation is built from column fields
    ''' such as tableDtMarca1.MarcaColumn. Every table must therefore already be constructed (which
    ''' runs its own InitClass) and added to this dataset before any relation that names its
    ''' columns.
    ''' </summary>
    Private Sub InitClass()
        ' The DataSetName and Namespace set here are what the dataset writes as its root element
        ' name and namespace when saved as XML.
        Me.DataSetName = "DsEstadisticaEspecial"
        ' An empty prefix writes the namespace as the default namespace, not under a prefix.
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsEstadisticaEspecial.xsd"
        ' With EnforceConstraints on, the primary keys of the three brand tables and of the three
        ' subfamily tables are checked as rows are added or changed. For example, adding a second
        ' DtMarca1 row with Marca 5 throws ConstraintException from Rows.Add.
        Me.EnforceConstraints = true
        ' Set through the property, so the backing field is IncludeSchema also when InitClass runs
        ' from InitializeDerivedDataSet.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table constructor builds that table's columns and keys; adding the table then
        ' attaches it to this dataset so that relations can be defined on it.
        Me.tableDtVentas = New DtVentasDataTable()
        ' Tables.Add raises CollectionChanged with Add, which SchemaChanged ignores, and during
        ' construction the handler is not yet attached anyway.
        MyBase.Tables.Add(Me.tableDtVentas)
        Me.tableDtVentasTres = New DtVentasTresDataTable()
        MyBase.Tables.Add(Me.tableDtVentasTres)
        ' The brand table of each chain is added before its subfamily and article tables, matching
        ' the order in which InitVars later re-reads them.
        Me.tableDtMarca1 = New DtMarca1DataTable()
        MyBase.Tables.Add(Me.tableDtMarca1)
        Me.tableDtSubFamilia1 = New DtSubFamilia1DataTable()
        MyBase.Tables.Add(Me.tableDtSubFamilia1)
        Me.tableDtArticulos1 = New DtArticulos1DataTable()
        MyBase.Tables.Add(Me.tableDtArticulos1)
        Me.tableDtMarcaDos = New DtMarcaDosDataTable()
        MyBase.Tables.Add(Me.tableDtMarcaDos)
        Me.tableDtSubFamiliaDos = New DtSubFamiliaDosDataTable()
        MyBase.Tables.Add(Me.tableDtSubFamiliaDos)
        Me.tableDtArticulosDos = New DtArticulosDosDataTable()
        MyBase.Tables.Add(Me.tableDtArticulosDos)
        Me.tableDtMarcaTres = New DtMarcaTresDataTable()
        MyBase.Tables.Add(Me.tableDtMarcaTres)
        Me.tableDtSubFamiliaTres = New DtSubFamiliaTresDataTable()
        MyBase.Tables.Add(Me.tableDtSubFamiliaTres)
        Me.tableDtArticulosTres = New DtArticulosTresDataTable()
        MyBase.Tables.Add(Me.tableDtArticulosTres)
        ' Links DtMarca1.Marca to DtSubFamilia1.Marca. The last argument, False, creates no
        ' foreign key constraint, so a subfamily row whose Marca matches no brand row is accepted.
        ' Such a row just returns Nothing from its DtMarca1Row property. Removing a brand leaves
        ' its subfamily rows in place, with no cascade.
        Me.relationDtMarca1_DtSubFamilia1 = New Global.System.Data.DataRelation("DtMarca1_DtSubFamilia1", New Global.System.Data.DataColumn() {Me.tableDtMarca1.MarcaColumn}, New Global.System.Data.DataColumn() {Me.tableDtSubFamilia1.MarcaColumn}, false)
        ' Added to the collection so that Table.ChildRelations and Table.ParentRelations can find
        ' it by name from the row classes.
        Me.Relations.Add(Me.relationDtMarca1_DtSubFamilia1)
        ' Two-column relation: an article belongs to the subfamily row whose Marca and Linea both
        ' match, paired in that order. A DtSubFamilia1 row with Marca 2 and Linea 14 owns
        ' DtArticulos1 rows with Marca 2 and Linea 14, but not one with Marca 2 and Linea 15. The
        ' parent pair is DtSubFamilia1's primary key, so at most one parent matches.
        Me.relationDtSubFamilia1_DtArticulos1 = New Global.System.Data.DataRelation("DtSubFamilia1_DtArticulos1", New Global.System.Data.DataColumn() {Me.tableDtSubFamilia1.MarcaColumn, Me.tableDtSubFamilia1.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDtArticulos1.MarcaColumn, Me.tableDtArticulos1.LineaColumn}, false)
        Me.Relations.Add(Me.relationDtSubFamilia1_DtArticulos1)
        ' Second chain's upper link, built like the first: DtMarcaDos.Marca to
        ' DtSubFamiliaDos.Marca, with no constraint created, so orphan subfamily rows are allowed.
        Me.relationDtMarcaDos_DtSubFamiliaDos = New Global.System.Data.DataRelation("DtMarcaDos_DtSubFamiliaDos", New Global.System.Data.DataColumn() {Me.tableDtMarcaDos.MarcaColumn}, New Global.System.Data.DataColumn() {Me.tableDtSubFamiliaDos.MarcaColumn}, false)
        Me.Relations.Add(Me.relationDtMarcaDos_DtSubFamiliaDos)
        ' Second chain's lower link on the (Marca, Linea) pair. SubFamilia and SubLinea are not
        ' part of it, so two articles that differ only in those columns fall under the same
        ' subfamily row.
        Me.relationDtSubFamiliaDos_DtArticulosDos = New Global.System.Data.DataRelation("DtSubFamiliaDos_DtArticulosDos", New Global.System.Data.DataColumn() {Me.tableDtSubFamiliaDos.MarcaColumn, Me.tableDtSubFamiliaDos.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDtArticulosDos.MarcaColumn, Me.tableDtArticulosDos.LineaColumn}, false)
        Me.Relations.Add(Me.relationDtSubFamiliaDos_DtArticulosDos)
        ' Third chain's upper link: DtMarcaTres.Marca to DtSubFamiliaTres.Marca, again without a
        ' foreign key.
        Me.relationDtMarcaTres_DtSubFamiliaTres = New Global.System.Data.DataRelation("DtMarcaTres_DtSubFamiliaTres", New Global.System.Data.DataColumn() {Me.tableDtMarcaTres.MarcaColumn}, New Global.System.Data.DataColumn() {Me.tableDtSubFamiliaTres.MarcaColumn}, false)
        Me.Relations.Add(Me.relationDtMarcaTres_DtSubFamiliaTres)
        ' Third chain's lower link, registered under the name DtSubFamiliaTres_DtArticulos11. Both
        ' DtSubFamiliaTresRow.GetDtArticulosTresRows and DtArticulosTresRow.DtSubFamiliaTresRow
        ' look it up by that string.
        Me.relationDtSubFamiliaTres_DtArticulos11 = New Global.System.Data.DataRelation("DtSubFamiliaTres_DtArticulos11", New Global.System.Data.DataColumn() {Me.tableDtSubFamiliaTres.MarcaColumn, Me.tableDtSubFamiliaTres.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableDtArticulosTres.MarcaColumn, Me.tableDtArticulosTres.LineaColumn}, false)
        Me.Relations.Add(Me.relationDtSubFamiliaTres_DtArticulos11)
    End Sub

    ''' <summary>
    ''' Reacts only to removals. When a table or relation leaves its collection, InitVars re-reads
    ''' every field, so the typed properties return Nothing instead of an object no longer in this
    ''' dataset. Additions are ignored: a table added later under one of the eleven names is not
    ''' picked up until InitVars runs again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' The same handler receives events from both Tables and Relations; e.Element, the object
        ' that changed, is not inspected, because a full refresh covers either case.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed DtVentas row events: the handler receives the table as
    ''' sender and a DtVentasRowChangeEvent carrying the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub DtVentasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtVentasRowChangeEvent)

    Partial Public Class DtVentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtVentasRow)

        ''' <summary>
        ''' Column fields are set by InitClass when the table is built and re-read by name in
        ''' InitVars after a clone. The PLUColumn-style properties and every DtVentasRow accessor go
        ''' through them, so they have to point at columns in this table's own Columns collection.
        ''' </summary>
        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodigo_Marca As Global.System.Data.DataColumn

        Private columnDescMarca As Global.System.Data.DataColumn

        Private columnCodSubfamilia As Global.System.Data.DataColumn

        Private columnDescSubFam As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fecha is the only Date column of the table; the other ten are Decimal or String.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtVentas table with its eleven columns. The name is set before
        ''' InitClass so the table is identified as "DtVentas" when it is added to the dataset and
        ''' found by InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtVentas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Creates a typed table without columns that copies a plain table's name, prefix and
        ''' capacity. CaseSensitive, Locale and Namespace are copied only where the source overrides
        ''' its dataset's value, so settings the source merely inherits stay inherited here. The
        ''' source must belong to a DataSet, because table.DataSet is read in each comparison.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so "es-ES" on the table against "es-ES" on the
            ' dataset counts as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage; no rows are copied from the source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Column accessors hand out the cached DataColumn; DtVentasRow indexes itself with these
        ''' objects rather than with column names.
        ''' </summary>
        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Codigo_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Marca
            End Get
        End Property

        Public ReadOnly Property DescMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMarca
            End Get
        End Property

        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property

        Public ReadOnly Property DescSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescSubFam
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the Total_Con_Rec_Dto column; the table stores the value as supplied and
        ''' derives nothing from it.
        ''' </summary>
        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, so rows marked Deleted but not yet accepted are counted too.
        ''' Browsable(False) hides it from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. For a table with 3 rows, Item(2) returns the last one and
        ''' Item(3) throws from Rows(index).
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtVentasRow
            Get
                Return CType(Me.Rows(index),DtVentasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted, raised from
        ''' the overrides further down after the base events.
        ''' </summary>
        Public Event DtVentasRowChanging As DtVentasRowChangeEventHandler

        Public Event DtVentasRowChanged As DtVentasRowChangeEventHandler

        Public Event DtVentasRowDeleting As DtVentasRowChangeEventHandler

        Public Event DtVentasRowDeleted As DtVentasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewDtVentasRow. A row already in a table, or one created by another
        ''' table, makes Rows.Add throw.
        ''' </summary>
        Public Overloads Sub AddDtVentasRow(ByVal row As DtVentasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The values go into ItemArray by position, which must
        ''' match the column order of InitClass: PLU, Descripcion, Codigo_Marca, DescMarca,
        ''' CodSubfamilia, DescSubFam, Unidades, Total_Con_Rec_Dto, PMC, UPC, Fecha. Since the
        ''' Decimal and Date parameters are value types, this overload cannot leave those columns
        ''' DBNull; use NewDtVentasRow and the SetXNull methods for that.
        ''' </summary>
        Public Overloads Function AddDtVentasRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Codigo_Marca As Decimal, ByVal DescMarca As String, ByVal CodSubfamilia As Decimal, ByVal DescSubFam As String, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Fecha As Date) As DtVentasRow
            Dim rowDtVentasRow As DtVentasRow = CType(Me.NewRow,DtVentasRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Codigo_Marca, DescMarca, CodSubfamilia, DescSubFam, Unidades, Total_Con_Rec_Dto, PMC, UPC, Fecha}
            rowDtVentasRow.ItemArray = columnValuesArray
            ' With no key on this table, Rows.Add accepts two identical sales lines as separate
            ' rows.
            Me.Rows.Add(rowDtVentasRow)
            Return rowDtVentasRow
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the columns without data through CreateInstance; InitVars then
        ''' rebinds the column fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtVentasDataTable = CType(MyBase.Clone,DtVentasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone asks for the new instance here, which is why a cloned table is still a
        ''' DtVentasDataTable and the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtVentasDataTable()
        End Function

        ''' <summary>
        ''' Re-reads each column field by name from Columns; a name missing from the collection
        ''' leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigo_Marca = MyBase.Columns("Codigo_Marca")
            Me.columnDescMarca = MyBase.Columns("DescMarca")
            Me.columnCodSubfamilia = MyBase.Columns("CodSubfamilia")
            Me.columnDescSubFam = MyBase.Columns("DescSubFam")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        ''' <summary>
        ''' Creates the eleven columns in the order that AddDtVentasRow relies on. Every column
        ''' keeps the defaults: it accepts DBNull, has no default value and belongs to no key.
        ''' Duplicate sales lines are therefore accepted and any field of a row may be DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes the column as a child element of the row when the table
            ' is saved as XML.
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigo_Marca = New Global.System.Data.DataColumn("Codigo_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Marca)
            Me.columnDescMarca = New Global.System.Data.DataColumn("DescMarca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescMarca)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnDescSubFam = New Global.System.Data.DataColumn("DescSubFam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescSubFam)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
        End Sub

        ''' <summary>
        ''' Returns a detached row shaped to this table, with every column DBNull. It joins the
        ''' table only through AddDtVentasRow(row) or Rows.Add.
        ''' </summary>
        Public Function NewDtVentasRow() As DtVentasRow
            Return CType(Me.NewRow,DtVentasRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, which is why the CType in NewDtVentasRow, Item and the event
        ''' overrides succeeds for rows this table creates.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtVentasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row class to use when it builds row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtVentasRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so the untyped RowChanged event fires before the typed
        ''' DtVentasRowChanged. The typed handler gets the same row, cast to DtVentasRow, and the
        ''' same action, for example Add after Rows.Add or Change after a field is set.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtVentasRowChanged(Me, New DtVentasRowChangeEvent(CType(e.Row,DtVentasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed; the untyped RowChanging handlers run first, then
        ''' DtVentasRowChanging.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtVentasRowChanging(Me, New DtVentasRowChangeEvent(CType(e.Row,DtVentasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once a Delete has taken effect; the row is then in the Deleted state, and its
        ''' current values can no longer be read through the typed accessors.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtVentasRowDeleted(Me, New DtVentasRowChangeEvent(CType(e.Row,DtVentasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised when Delete is called on a row, before the deletion takes effect, with the typed
        ''' event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtVentasRowDeleting(Me, New DtVentasRowChangeEvent(CType(e.Row,DtVentasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so RejectChanges
        ''' cannot bring it back.
        ''' </summary>
        Public Sub RemoveDtVentasRow(ByVal row As DtVentasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtVentasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table the row belongs to, captured once in the constructor; each accessor reaches
        ''' its column through this field.
        ''' </summary>
        Private tableDtVentas As DtVentasDataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder. The builder has already tied the row to its
        ''' table, so Me.Table can be cast to DtVentasDataTable here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtVentas = CType(Me.Table,DtVentasDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull PLU makes the CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column and table. Check IsPLUNull first when the value
        ''' may be missing. The setter stores the Decimal as given.
        ''' </summary>
        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.PLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For this String column a DBNull value also fails the cast, so a missing description must
        ''' be tested with IsDescripcionNull; it does not read back as Nothing or as an empty
        ''' string.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Marca is an independent Decimal here; no relation ties a sales line to a brand
        ''' row, so nothing checks that the code exists in any brand table.
        ''' </summary>
        Public Property Codigo_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.Codigo_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Marca' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.Codigo_MarcaColumn) = value
            End Set
        End Property

        Public Property DescMarca() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.DescMarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescMarca' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.DescMarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodSubfamilia, like Codigo_Marca, is only a stored value; DtVentas has no parent
        ''' relation through which it could be navigated.
        ''' </summary>
        Public Property CodSubfamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.CodSubfamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSubfamilia' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.CodSubfamiliaColumn) = value
            End Set
        End Property

        Public Property DescSubFam() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.DescSubFamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescSubFam' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.DescSubFamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull Unidades throws StrongTypingException on read; setting 0 is different from
        ''' SetUnidadesNull and reads back as 0.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the line total as supplied for Total_Con_Rec_Dto; the row computes nothing from
        ''' Unidades, PMC or UPC.
        ''' </summary>
        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.UPCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date column: a DBNull value throws StrongTypingException, and the setter stores the Date
        ''' unchanged, time part included.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtVentas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when PLU holds DBNull, which is the state of every column of a fresh row until a
        ''' value is assigned.
        ''' </summary>
        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.PLUColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value; PLU then throws StrongTypingException on read until a Decimal is
        ''' assigned again.
        ''' </summary>
        Public Sub SetPLUNull()
            Me(Me.tableDtVentas.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtVentas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.Codigo_MarcaColumn)
        End Function

        Public Sub SetCodigo_MarcaNull()
            Me(Me.tableDtVentas.Codigo_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescMarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.DescMarcaColumn)
        End Function

        Public Sub SetDescMarcaNull()
            Me(Me.tableDtVentas.DescMarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.CodSubfamiliaColumn)
        End Function

        Public Sub SetCodSubfamiliaNull()
            Me(Me.tableDtVentas.CodSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.DescSubFamColumn)
        End Function

        Public Sub SetDescSubFamNull()
            Me(Me.tableDtVentas.DescSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use this before reading Unidades for lines where no quantity was recorded.
        ''' </summary>
        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtVentas.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtVentas.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableDtVentas.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableDtVentas.UPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentas.FechaColumn)
        End Function

        ''' <summary>
        ''' After this, Fecha reads throw StrongTypingException, so code that sorts or filters by
        ''' date should test IsFechaNull first.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableDtVentas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the four typed DtVentas events. Row and action are fixed at construction and
    ''' exposed read-only, so handlers cannot swap them.
    ''' </summary>
    Public Class DtVentasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtVentasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtVentasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtVentasRow
            Get
                ' The row the event refers to; in the Deleted events it is the deleted row, whose
                ' current values can no longer be read.
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' What happened to the row, for example Add, Change, Delete or Commit.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature of the four typed DtVentasTres row events.
    ''' </summary>
    Public Delegate Sub DtVentasTresRowChangeEventHandler(ByVal sender As Object, ByVal e As DtVentasTresRowChangeEvent)

    Partial Public Class DtVentasTresDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtVentasTresRow)

        ''' <summary>
        ''' DtVentasTres repeats the first eleven DtVentas columns in the same order and appends
        ''' Temporada and Temporada_Activa, for thirteen columns in all, again with no key and every
        ''' column accepting DBNull.
        ''' </summary>
        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodigo_Marca As Global.System.Data.DataColumn

        Private columnDescMarca As Global.System.Data.DataColumn

        Private columnCodSubfamilia As Global.System.Data.DataColumn

        Private columnDescSubFam As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Temporada and Temporada_Activa are String columns, kept as text with no conversion or
        ''' check against the Fecha column.
        ''' </summary>
        Private columnTemporada As Global.System.Data.DataColumn

        Private columnTemporada_Activa As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtVentasTres table; BeginInit and EndInit bracket InitClass so its
        ''' thirteen columns are added as one step.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtVentasTres"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix and capacity from a plain table, taking CaseSensitive, Locale and
        ''' Namespace only where the source overrides its dataset. The source's DataSet is read in
        ''' each test, so the source table must belong to one.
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Codigo_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Marca
            End Get
        End Property

        Public ReadOnly Property DescMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMarca
            End Get
        End Property

        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property

        Public ReadOnly Property DescSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescSubFam
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        Public ReadOnly Property Temporada_ActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada_Activa
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, Deleted ones included until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed access by position. Positions follow insertion order, and Remove shifts later rows
        ''' down by one.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtVentasTresRow
            Get
                Return CType(Me.Rows(index),DtVentasTresRow)
            End Get
        End Property

        Public Event DtVentasTresRowChanging As DtVentasTresRowChangeEventHandler

        Public Event DtVentasTresRowChanged As DtVentasTresRowChangeEventHandler

        Public Event DtVentasTresRowDeleting As DtVentasTresRowChangeEventHandler

        Public Event DtVentasTresRowDeleted As DtVentasTresRowChangeEventHandler

        ''' <summary>
        ''' Adds a detached row created by NewDtVentasTresRow. Because the table has no key, the
        ''' same values can be added any number of times.
        ''' </summary>
        Public Overloads Sub AddDtVentasTresRow(ByVal row As DtVentasTresRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' One-call add. ItemArray is filled by position, so the thirteen arguments must follow the
        ''' InitClass order, ending with Fecha, Temporada and Temporada_Activa. Passing them out of
        ''' order stores values in the wrong columns, or throws when a String lands in a Decimal
        ''' column.
        ''' </summary>
        Public Overloads Function AddDtVentasTresRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Codigo_Marca As Decimal, ByVal DescMarca As String, ByVal CodSubfamilia As Decimal, ByVal DescSubFam As String, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Fecha As Date, ByVal Temporada As String, ByVal Temporada_Activa As String) As DtVentasTresRow
            Dim rowDtVentasTresRow As DtVentasTresRow = CType(Me.NewRow,DtVentasTresRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Codigo_Marca, DescMarca, CodSubfamilia, DescSubFam, Unidades, Total_Con_Rec_Dto, PMC, UPC, Fecha, Temporada, Temporada_Activa}
            rowDtVentasTresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtVentasTresRow)
            Return rowDtVentasTresRow
        End Function

        ''' <summary>
        ''' Clone copies the thirteen-column schema without rows, then InitVars rebinds the fields
        ''' to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtVentasTresDataTable = CType(MyBase.Clone,DtVentasTresDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone an instance of this typed class instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtVentasTresDataTable()
        End Function

        ''' <summary>
        ''' Re-reads all thirteen column fields by name; Temporada and Temporada_Activa are looked
        ''' up like the rest.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigo_Marca = MyBase.Columns("Codigo_Marca")
            Me.columnDescMarca = MyBase.Columns("DescMarca")
            Me.columnCodSubfamilia = MyBase.Columns("CodSubfamilia")
            Me.columnDescSubFam = MyBase.Columns("DescSubFam")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTemporada = MyBase.Columns("Temporada")
            Me.columnTemporada_Activa = MyBase.Columns("Temporada_Activa")
        End Sub

        ''' <summary>
        ''' Column order here defines the positions used by AddDtVentasTresRow and by ItemArray. No
        ''' constraint is added, so duplicate lines and DBNull in any column are accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigo_Marca = New Global.System.Data.DataColumn("Codigo_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Marca)
            Me.columnDescMarca = New Global.System.Data.DataColumn("DescMarca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescMarca)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnDescSubFam = New Global.System.Data.DataColumn("DescSubFam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescSubFam)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            ' The two String columns come last, so adding a column between them and Fecha would
            ' shift the meaning of every later ItemArray position.
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnTemporada_Activa = New Global.System.Data.DataColumn("Temporada_Activa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada_Activa)
        End Sub

        ''' <summary>
        ''' Detached row with all thirteen columns DBNull until set.
        ''' </summary>
        Public Function NewDtVentasTresRow() As DtVentasTresRow
            Return CType(Me.NewRow,DtVentasTresRow)
        End Function

        ''' <summary>
        ''' Makes NewRow produce DtVentasTresRow objects, which the casts in Item and the event
        ''' overrides depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtVentasTresRow(builder)
        End Function

        ''' <summary>
        ''' Row class the base uses for this table's row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtVentasTresRow)
        End Function

        ''' <summary>
        ''' Base RowChanged first, then DtVentasTresRowChanged with the row cast to its typed class.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtVentasTresRowChanged(Me, New DtVentasTresRowChangeEvent(CType(e.Row,DtVentasTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event, raised after the untyped one and before the change is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtVentasTresRowChanging(Me, New DtVentasTresRowChangeEvent(CType(e.Row,DtVentasTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event; the row is in the Deleted state when handlers run.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtVentasTresRowDeleted(Me, New DtVentasTresRowChangeEvent(CType(e.Row,DtVentasTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event, raised after the untyped one when Delete is called.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtVentasTresRowDeleting(Me, New DtVentasTresRowChangeEvent(CType(e.Row,DtVentasTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveDtVentasTresRow(ByVal row As DtVentasTresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtVentasTresRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning typed table, cached so each accessor indexes by column object.
        ''' </summary>
        Private tableDtVentasTres As DtVentasTresDataTable

        ''' <summary>
        ''' Called only by the table's NewRowFromBuilder, after the builder has tied the row to its
        ''' table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtVentasTres = CType(Me.Table,DtVentasTresDataTable)
        End Sub

        ''' <summary>
        ''' DBNull PLU turns the InvalidCastException into StrongTypingException with the
        ''' DtVentasTres table named in the message.
        ''' </summary>
        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.DescripcionColumn) = value
            End Set
        End Property

        Public Property Codigo_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.Codigo_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Marca' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.Codigo_MarcaColumn) = value
            End Set
        End Property

        Public Property DescMarca() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.DescMarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescMarca' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.DescMarcaColumn) = value
            End Set
        End Property

        Public Property CodSubfamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.CodSubfamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSubfamilia' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.CodSubfamiliaColumn) = value
            End Set
        End Property

        Public Property DescSubFam() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.DescSubFamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescSubFam' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.DescSubFamColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.UPCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' As in DtVentas, a DBNull date throws StrongTypingException rather than returning a
        ''' default Date.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Temporada is text; a DBNull value throws on read, so IsTemporadaNull is the way to test
        ''' for a missing value.
        ''' </summary>
        Public Property Temporada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.TemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.TemporadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Temporada_Activa is read and written as a plain String; nothing in the row compares it
        ''' with Temporada.
        ''' </summary>
        Public Property Temporada_Activa() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTres.Temporada_ActivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada_Activa' in table 'DtVentasTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTres.Temporada_ActivaColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtVentasTres.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtVentasTres.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.Codigo_MarcaColumn)
        End Function

        Public Sub SetCodigo_MarcaNull()
            Me(Me.tableDtVentasTres.Codigo_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescMarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.DescMarcaColumn)
        End Function

        Public Sub SetDescMarcaNull()
            Me(Me.tableDtVentasTres.DescMarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.CodSubfamiliaColumn)
        End Function

        Public Sub SetCodSubfamiliaNull()
            Me(Me.tableDtVentasTres.CodSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.DescSubFamColumn)
        End Function

        Public Sub SetDescSubFamNull()
            Me(Me.tableDtVentasTres.DescSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtVentasTres.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtVentasTres.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableDtVentasTres.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableDtVentasTres.UPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtVentasTres.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when no Temporada was set on this line.
        ''' </summary>
        Public Function IsTemporadaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.TemporadaColumn)
        End Function

        Public Sub SetTemporadaNull()
            Me(Me.tableDtVentasTres.TemporadaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Temporada_Activa is DBNull, which is its state on a fresh row.
        ''' </summary>
        Public Function IsTemporada_ActivaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTres.Temporada_ActivaColumn)
        End Function

        ''' <summary>
        ''' Returns the column to DBNull; later reads of Temporada_Activa throw
        ''' StrongTypingException until a String is set.
        ''' </summary>
        Public Sub SetTemporada_ActivaNull()
            Me(Me.tableDtVentasTres.Temporada_ActivaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Immutable event data for the DtVentasTres events, carrying the typed row and the
    ''' DataRowAction.
    ''' </summary>
    Public Class DtVentasTresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtVentasTresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtVentasTresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtVentasTresRow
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
    ''' Signature of the four typed DtMarca1 row events.
    ''' </summary>
    Public Delegate Sub DtMarca1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtMarca1RowChangeEvent)

    Partial Public Class DtMarca1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtMarca1Row)

        ''' <summary>
        ''' Marca is this table's primary key: InitClass makes it the primary-key UniqueConstraint
        ''' and rejects DBNull in it. DtSubFamilia1 rows attach to a brand through the same value.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUniVenta_Marca As Global.System.Data.DataColumn

        Private columnImpVenta_Marca As Global.System.Data.DataColumn

        Private columnUPC_Marca As Global.System.Data.DataColumn

        Private columnPMC_Marca As Global.System.Data.DataColumn

        ''' <summary>
        ''' The ten columns are Marca, Descripcion and eight Decimal totals: units and amount sold,
        ''' UPC, PMC, and a percentage and an amount for profit on UPC and on PMC.
        ''' </summary>
        Private columnPorcenBenefUPC_Marca As Global.System.Data.DataColumn

        Private columnImpBenefUPC_Marca As Global.System.Data.DataColumn

        Private columnPorcenBenefPMC_Marca As Global.System.Data.DataColumn

        Private columnImpBenefPMC_Marca As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtMarca1 table, including its primary key on Marca.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtMarca1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix and capacity from a plain table, and CaseSensitive, Locale and
        ''' Namespace only where the source differs from its dataset. No columns or keys are copied,
        ''' so FindByMarca has no key to use on a table built only this way.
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
        ''' Key column, also used as the parent side of DtMarca1_DtSubFamilia1.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UniVenta_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniVenta_Marca
            End Get
        End Property

        Public ReadOnly Property ImpVenta_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVenta_Marca
            End Get
        End Property

        Public ReadOnly Property UPC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Marca
            End Get
        End Property

        Public ReadOnly Property PMC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Marca
            End Get
        End Property

        Public ReadOnly Property PorcenBenefUPC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefUPC_Marca
            End Get
        End Property

        Public ReadOnly Property ImpBenefUPC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefUPC_Marca
            End Get
        End Property

        Public ReadOnly Property PorcenBenefPMC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefPMC_Marca
            End Get
        End Property

        Public ReadOnly Property ImpBenefPMC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefPMC_Marca
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; index order is insertion order, not Marca order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtMarca1Row
            Get
                Return CType(Me.Rows(index),DtMarca1Row)
            End Get
        End Property

        Public Event DtMarca1RowChanging As DtMarca1RowChangeEventHandler

        Public Event DtMarca1RowChanged As DtMarca1RowChangeEventHandler

        Public Event DtMarca1RowDeleting As DtMarca1RowChangeEventHandler

        Public Event DtMarca1RowDeleted As DtMarca1RowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row. Its Marca must be set and must be new to the table, or Rows.Add
        ''' throws and the row stays detached.
        ''' </summary>
        Public Overloads Sub AddDtMarca1Row(ByVal row As DtMarca1Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a brand row in ten positional values. The Marca argument must be new to
        ''' the table: with EnforceConstraints on, a second row with Marca 12 makes Rows.Add throw
        ''' ConstraintException, and the row is not added.
        ''' </summary>
        Public Overloads Function AddDtMarca1Row(ByVal Marca As Decimal, ByVal Descripcion As String, ByVal UniVenta_Marca As Decimal, ByVal ImpVenta_Marca As Decimal, ByVal UPC_Marca As Decimal, ByVal PMC_Marca As Decimal, ByVal PorcenBenefUPC_Marca As Decimal, ByVal ImpBenefUPC_Marca As Decimal, ByVal PorcenBenefPMC_Marca As Decimal, ByVal ImpBenefPMC_Marca As Decimal) As DtMarca1Row
            Dim rowDtMarca1Row As DtMarca1Row = CType(Me.NewRow,DtMarca1Row)
            Dim columnValuesArray() As Object = New Object() {Marca, Descripcion, UniVenta_Marca, ImpVenta_Marca, UPC_Marca, PMC_Marca, PorcenBenefUPC_Marca, ImpBenefUPC_Marca, PorcenBenefPMC_Marca, ImpBenefPMC_Marca}
            rowDtMarca1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtMarca1Row)
            Return rowDtMarca1Row
        End Function

        ''' <summary>
        ''' Looks the brand up through the primary-key index, returning Nothing when no row has that
        ''' Marca. With rows for Marca 1, 4 and 9, FindByMarca(4) returns the second row and
        ''' FindByMarca(5) returns Nothing.
        ''' </summary>
        Public Function FindByMarca(ByVal Marca As Decimal) As DtMarca1Row
            Return CType(Me.Rows.Find(New Object() {Marca}),DtMarca1Row)
        End Function

        ''' <summary>
        ''' Clone copies columns and the primary key without rows, then InitVars rebinds the column
        ''' fields, so FindByMarca and the accessors work on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtMarca1DataTable = CType(MyBase.Clone,DtMarca1DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base cloning produce a DtMarca1DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtMarca1DataTable()
        End Function

        ''' <summary>
        ''' Re-reads the ten column fields by name from Columns.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUniVenta_Marca = MyBase.Columns("UniVenta_Marca")
            Me.columnImpVenta_Marca = MyBase.Columns("ImpVenta_Marca")
            Me.columnUPC_Marca = MyBase.Columns("UPC_Marca")
            Me.columnPMC_Marca = MyBase.Columns("PMC_Marca")
            Me.columnPorcenBenefUPC_Marca = MyBase.Columns("PorcenBenefUPC_Marca")
            Me.columnImpBenefUPC_Marca = MyBase.Columns("ImpBenefUPC_Marca")
            Me.columnPorcenBenefPMC_Marca = MyBase.Columns("PorcenBenefPMC_Marca")
            Me.columnImpBenefPMC_Marca = MyBase.Columns("ImpBenefPMC_Marca")
        End Sub

        ''' <summary>
        ''' Creates the ten columns and then the key. The constraint is added only after Marca is in
        ''' Columns, because a UniqueConstraint can only be built over columns the table already
        ''' holds.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUniVenta_Marca = New Global.System.Data.DataColumn("UniVenta_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniVenta_Marca)
            Me.columnImpVenta_Marca = New Global.System.Data.DataColumn("ImpVenta_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVenta_Marca)
            Me.columnUPC_Marca = New Global.System.Data.DataColumn("UPC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Marca)
            Me.columnPMC_Marca = New Global.System.Data.DataColumn("PMC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Marca)
            Me.columnPorcenBenefUPC_Marca = New Global.System.Data.DataColumn("PorcenBenefUPC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefUPC_Marca)
            Me.columnImpBenefUPC_Marca = New Global.System.Data.DataColumn("ImpBenefUPC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefUPC_Marca)
            Me.columnPorcenBenefPMC_Marca = New Global.System.Data.DataColumn("PorcenBenefPMC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefPMC_Marca)
            Me.columnImpBenefPMC_Marca = New Global.System.Data.DataColumn("ImpBenefPMC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefPMC_Marca)
            ' The True argument makes this constraint the table's primary key, which Rows.Find in
            ' FindByMarca depends on. The name Constraint1 only has to be unique within this
            ' table, so the other keyed tables reuse it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMarca}, true))
            ' A brand row without Marca is rejected when it is added or changed.
            Me.columnMarca.AllowDBNull = false
            ' Matches the single-column uniqueness that Constraint1 already enforces.
            Me.columnMarca.Unique = true
        End Sub

        ''' <summary>
        ''' Detached row with every column DBNull, Marca included. Set Marca before adding it,
        ''' because the table rejects DBNull there.
        ''' </summary>
        Public Function NewDtMarca1Row() As DtMarca1Row
            Return CType(Me.NewRow,DtMarca1Row)
        End Function

        ''' <summary>
        ''' Produces DtMarca1Row instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtMarca1Row(builder)
        End Function

        ''' <summary>
        ''' Row class used for this table's row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtMarca1Row)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtMarca1RowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtMarca1RowChanged(Me, New DtMarca1RowChangeEvent(CType(e.Row,DtMarca1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event, after the untyped one and before the change is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtMarca1RowChanging(Me, New DtMarca1RowChangeEvent(CType(e.Row,DtMarca1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base RowDeleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtMarca1RowDeleted(Me, New DtMarca1RowChangeEvent(CType(e.Row,DtMarca1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base RowDeleting.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtMarca1RowDeleting(Me, New DtMarca1RowChangeEvent(CType(e.Row,DtMarca1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the brand row outright. With no foreign key on the relation, its subfamily rows
        ''' stay in DtSubFamilia1 and their DtMarca1Row becomes Nothing.
        ''' </summary>
        Public Sub RemoveDtMarca1Row(ByVal row As DtMarca1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtMarca1Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtMarca1 table, cached for column access.
        ''' </summary>
        Private tableDtMarca1 As DtMarca1DataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtMarca1 = CType(Me.Table,DtMarca1DataTable)
        End Sub

        ''' <summary>
        ''' No Try here, because a row in the table cannot hold DBNull in Marca. On a detached row
        ''' from NewDtMarca1Row whose Marca has not been set, the cast still throws, but as a plain
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Return CType(Me(Me.tableDtMarca1.MarcaColumn),Decimal)
            End Get
            Set
                ' Changing Marca on a row in the table is checked against the primary key, and
                ' afterwards the row's subfamilies are those carrying the new Marca.
                Me(Me.tableDtMarca1.MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Description of the brand; DBNull reads throw StrongTypingException.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UniVenta_Marca holds the units as supplied; the table keeps no link between this value
        ''' and the article rows below it.
        ''' </summary>
        Public Property UniVenta_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.UniVenta_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UniVenta_Marca' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.UniVenta_MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Sales amount for the brand, stored as supplied.
        ''' </summary>
        Public Property ImpVenta_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.ImpVenta_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVenta_Marca' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.ImpVenta_MarcaColumn) = value
            End Set
        End Property

        Public Property UPC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.UPC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Marca' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.UPC_MarcaColumn) = value
            End Set
        End Property

        Public Property PMC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.PMC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Marca' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.PMC_MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PorcenBenefUPC_Marca holds a percentage as supplied. The row does not recompute it from
        ''' ImpVenta_Marca and UPC_Marca when those change.
        ''' </summary>
        Public Property PorcenBenefUPC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.PorcenBenefUPC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefUPC_Marca' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.PorcenBenefUPC_MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Profit amount on UPC, stored independently of the percentage column before it.
        ''' </summary>
        Public Property ImpBenefUPC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.ImpBenefUPC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefUPC_Marca' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.ImpBenefUPC_MarcaColumn) = value
            End Set
        End Property

        Public Property PorcenBenefPMC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.PorcenBenefPMC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefPMC_Marca' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.PorcenBenefPMC_MarcaColumn) = value
            End Set
        End Property

        Public Property ImpBenefPMC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarca1.ImpBenefPMC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefPMC_Marca' in table 'DtMarca1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarca1.ImpBenefPMC_MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' There is no IsMarcaNull or SetMarcaNull pair, because Marca rejects DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtMarca1.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUniVenta_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.UniVenta_MarcaColumn)
        End Function

        Public Sub SetUniVenta_MarcaNull()
            Me(Me.tableDtMarca1.UniVenta_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVenta_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.ImpVenta_MarcaColumn)
        End Function

        Public Sub SetImpVenta_MarcaNull()
            Me(Me.tableDtMarca1.ImpVenta_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.UPC_MarcaColumn)
        End Function

        Public Sub SetUPC_MarcaNull()
            Me(Me.tableDtMarca1.UPC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.PMC_MarcaColumn)
        End Function

        Public Sub SetPMC_MarcaNull()
            Me(Me.tableDtMarca1.PMC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefUPC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.PorcenBenefUPC_MarcaColumn)
        End Function

        Public Sub SetPorcenBenefUPC_MarcaNull()
            Me(Me.tableDtMarca1.PorcenBenefUPC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefUPC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.ImpBenefUPC_MarcaColumn)
        End Function

        Public Sub SetImpBenefUPC_MarcaNull()
            Me(Me.tableDtMarca1.ImpBenefUPC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefPMC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.PorcenBenefPMC_MarcaColumn)
        End Function

        Public Sub SetPorcenBenefPMC_MarcaNull()
            Me(Me.tableDtMarca1.PorcenBenefPMC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefPMC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarca1.ImpBenefPMC_MarcaColumn)
        End Function

        Public Sub SetImpBenefPMC_MarcaNull()
            Me(Me.tableDtMarca1.ImpBenefPMC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the subfamily rows whose Marca equals this brand's Marca, found through the
        ''' relation named DtMarca1_DtSubFamilia1. If that relation has been removed the lookup
        ''' gives Nothing and an empty array comes back instead of an exception. The CType to
        ''' DtSubFamilia1Row() works because the base builds the array with the child table's row
        ''' class.
        ''' </summary>
        Public Function GetDtSubFamilia1Rows() As DtSubFamilia1Row()
            If (Me.Table.ChildRelations("DtMarca1_DtSubFamilia1") Is Nothing) Then
                ' New DtSubFamilia1Row(-1) {} is a zero-length array, so callers can loop over the
                ' result without a Nothing check.
                Return New DtSubFamilia1Row(-1) {}
            Else
                ' The lookup by name is repeated here rather than reused from the If, so the
                ' relation is fetched twice per call.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DtMarca1_DtSubFamilia1")),DtSubFamilia1Row())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Immutable event data for the DtMarca1 events.
    ''' </summary>
    Public Class DtMarca1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtMarca1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtMarca1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtMarca1Row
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
    ''' Signature of the four typed DtSubFamilia1 row events.
    ''' </summary>
    Public Delegate Sub DtSubFamilia1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtSubFamilia1RowChangeEvent)

    Partial Public Class DtSubFamilia1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSubFamilia1Row)

        ''' <summary>
        ''' (Marca, Linea) is this table's primary key. SubFamilia is an ordinary nullable column
        ''' and takes no part in the key or in either relation.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSubFamilia As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUniVenta_SubFam As Global.System.Data.DataColumn

        Private columnImpVenta_SubFam As Global.System.Data.DataColumn

        Private columnUPC_SubFam As Global.System.Data.DataColumn

        Private columnPMC_SubFam As Global.System.Data.DataColumn

        Private columnPorcenBenefUPC_SubFam As Global.System.Data.DataColumn

        Private columnImpBenefUPC_SubFam As Global.System.Data.DataColumn

        Private columnPorcenBenefPMC_SubFam As Global.System.Data.DataColumn

        Private columnImpBenefPMC_SubFam As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtSubFamilia1 table with its twelve columns and the (Marca, Linea)
        ''' primary key.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSubFamilia1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden CaseSensitive, Locale and Namespace
        ''' from a plain table that belongs to a dataset; columns and the key are not copied.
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
        ''' Child side of DtMarca1_DtSubFamilia1, and first column of both the key and the parent
        ''' side of DtSubFamilia1_DtArticulos1.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        ''' <summary>
        ''' Second key column; it pairs with Marca to select the article rows.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamilia
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UniVenta_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniVenta_SubFam
            End Get
        End Property

        Public ReadOnly Property ImpVenta_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVenta_SubFam
            End Get
        End Property

        Public ReadOnly Property UPC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_SubFam
            End Get
        End Property

        Public ReadOnly Property PMC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_SubFam
            End Get
        End Property

        Public ReadOnly Property PorcenBenefUPC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefUPC_SubFam
            End Get
        End Property

        Public ReadOnly Property ImpBenefUPC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefUPC_SubFam
            End Get
        End Property

        Public ReadOnly Property PorcenBenefPMC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefPMC_SubFam
            End Get
        End Property

        Public ReadOnly Property ImpBenefPMC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefPMC_SubFam
            End Get
        End Property

        ''' <summary>
        ''' Row count including not-yet-accepted Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtSubFamilia1Row
            Get
                Return CType(Me.Rows(index),DtSubFamilia1Row)
            End Get
        End Property

        Public Event DtSubFamilia1RowChanging As DtSubFamilia1RowChangeEventHandler

        Public Event DtSubFamilia1RowChanged As DtSubFamilia1RowChangeEventHandler

        Public Event DtSubFamilia1RowDeleting As DtSubFamilia1RowChangeEventHandler

        Public Event DtSubFamilia1RowDeleted As DtSubFamilia1RowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row. Marca and Linea must both be set and the pair must be new to the
        ''' table.
        ''' </summary>
        Public Overloads Sub AddDtSubFamilia1Row(ByVal row As DtSubFamilia1Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a subfamily row. The first three arguments are Marca, Linea and
        ''' SubFamilia in that order, followed by Descripcion and the eight Decimal totals. Adding
        ''' (3, 20) twice throws ConstraintException on the second call, whatever SubFamilia holds.
        ''' </summary>
        Public Overloads Function AddDtSubFamilia1Row(ByVal Marca As Decimal, ByVal Linea As Decimal, ByVal SubFamilia As Decimal, ByVal Descripcion As String, ByVal UniVenta_SubFam As Decimal, ByVal ImpVenta_SubFam As Decimal, ByVal UPC_SubFam As Decimal, ByVal PMC_SubFam As Decimal, ByVal PorcenBenefUPC_SubFam As Decimal, ByVal ImpBenefUPC_SubFam As Decimal, ByVal PorcenBenefPMC_SubFam As Decimal, ByVal ImpBenefPMC_SubFam As Decimal) As DtSubFamilia1Row
            Dim rowDtSubFamilia1Row As DtSubFamilia1Row = CType(Me.NewRow,DtSubFamilia1Row)
            Dim columnValuesArray() As Object = New Object() {Marca, Linea, SubFamilia, Descripcion, UniVenta_SubFam, ImpVenta_SubFam, UPC_SubFam, PMC_SubFam, PorcenBenefUPC_SubFam, ImpBenefUPC_SubFam, PorcenBenefPMC_SubFam, ImpBenefPMC_SubFam}
            rowDtSubFamilia1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtSubFamilia1Row)
            Return rowDtSubFamilia1Row
        End Function

        ''' <summary>
        ''' Key values go in primary-key order, Marca then Linea. FindByMarcaLinea(3, 20) finds the
        ''' row with Marca 3 and Linea 20, while swapping the arguments searches for Marca 20 and
        ''' Linea 3; Nothing comes back when no row matches.
        ''' </summary>
        Public Function FindByMarcaLinea(ByVal Marca As Decimal, ByVal Linea As Decimal) As DtSubFamilia1Row
            Return CType(Me.Rows.Find(New Object() {Marca, Linea}),DtSubFamilia1Row)
        End Function

        ''' <summary>
        ''' Clone copies the columns and the two-column key, then rebinds the fields on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSubFamilia1DataTable = CType(MyBase.Clone,DtSubFamilia1DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base cloning a DtSubFamilia1DataTable instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSubFamilia1DataTable()
        End Function

        ''' <summary>
        ''' Re-reads the twelve column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubFamilia = MyBase.Columns("SubFamilia")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUniVenta_SubFam = MyBase.Columns("UniVenta_SubFam")
            Me.columnImpVenta_SubFam = MyBase.Columns("ImpVenta_SubFam")
            Me.columnUPC_SubFam = MyBase.Columns("UPC_SubFam")
            Me.columnPMC_SubFam = MyBase.Columns("PMC_SubFam")
            Me.columnPorcenBenefUPC_SubFam = MyBase.Columns("PorcenBenefUPC_SubFam")
            Me.columnImpBenefUPC_SubFam = MyBase.Columns("ImpBenefUPC_SubFam")
            Me.columnPorcenBenefPMC_SubFam = MyBase.Columns("PorcenBenefPMC_SubFam")
            Me.columnImpBenefPMC_SubFam = MyBase.Columns("ImpBenefPMC_SubFam")
        End Sub

        ''' <summary>
        ''' Creates twelve columns and then the composite primary key over Marca and Linea.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubFamilia = New Global.System.Data.DataColumn("SubFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamilia)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUniVenta_SubFam = New Global.System.Data.DataColumn("UniVenta_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniVenta_SubFam)
            Me.columnImpVenta_SubFam = New Global.System.Data.DataColumn("ImpVenta_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVenta_SubFam)
            Me.columnUPC_SubFam = New Global.System.Data.DataColumn("UPC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_SubFam)
            Me.columnPMC_SubFam = New Global.System.Data.DataColumn("PMC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_SubFam)
            Me.columnPorcenBenefUPC_SubFam = New Global.System.Data.DataColumn("PorcenBenefUPC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefUPC_SubFam)
            Me.columnImpBenefUPC_SubFam = New Global.System.Data.DataColumn("ImpBenefUPC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefUPC_SubFam)
            Me.columnPorcenBenefPMC_SubFam = New Global.System.Data.DataColumn("PorcenBenefPMC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefPMC_SubFam)
            Me.columnImpBenefPMC_SubFam = New Global.System.Data.DataColumn("ImpBenefPMC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefPMC_SubFam)
            ' Uniqueness is over the pair: Marca 3 may repeat with Linea 20 and Linea 21, but a
            ' second (3, 20) row throws ConstraintException. True marks the pair as the primary
            ' key used by FindByMarcaLinea.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMarca, Me.columnLinea}, true))
            ' Neither key column accepts DBNull. No Unique flag is set on either column alone,
            ' because each value by itself may repeat.
            Me.columnMarca.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Detached row with Marca and Linea DBNull; both must be set before it is added.
        ''' </summary>
        Public Function NewDtSubFamilia1Row() As DtSubFamilia1Row
            Return CType(Me.NewRow,DtSubFamilia1Row)
        End Function

        ''' <summary>
        ''' Produces DtSubFamilia1Row instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSubFamilia1Row(builder)
        End Function

        ''' <summary>
        ''' Row class for this table's row arrays, used for the arrays GetDtSubFamilia1Rows returns.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSubFamilia1Row)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtSubFamilia1RowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSubFamilia1RowChanged(Me, New DtSubFamilia1RowChangeEvent(CType(e.Row,DtSubFamilia1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event after the untyped one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSubFamilia1RowChanging(Me, New DtSubFamilia1RowChangeEvent(CType(e.Row,DtSubFamilia1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSubFamilia1RowDeleted(Me, New DtSubFamilia1RowChangeEvent(CType(e.Row,DtSubFamilia1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSubFamilia1RowDeleting(Me, New DtSubFamilia1RowChangeEvent(CType(e.Row,DtSubFamilia1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the subfamily row outright. Its article rows stay in DtArticulos1 and then
        ''' report Nothing as their subfamily.
        ''' </summary>
        Public Sub RemoveDtSubFamilia1Row(ByVal row As DtSubFamilia1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSubFamilia1Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtSubFamilia1 table, cached for column access.
        ''' </summary>
        Private tableDtSubFamilia1 As DtSubFamilia1DataTable

        ''' <summary>
        ''' Called only from the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSubFamilia1 = CType(Me.Table,DtSubFamilia1DataTable)
        End Sub

        ''' <summary>
        ''' Key column read without Try, since it rejects DBNull once the row is in the table. An
        ''' unset Marca on a detached row still throws InvalidCastException.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Return CType(Me(Me.tableDtSubFamilia1.MarcaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtSubFamilia1.MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second key column, read the same way as Marca.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableDtSubFamilia1.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtSubFamilia1.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubFamilia may be DBNull even though Marca and Linea are set; a DBNull value throws
        ''' StrongTypingException on read.
        ''' </summary>
        Public Property SubFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.SubFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubFamilia' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.SubFamiliaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Units figure for the subfamily, kept as supplied and not summed from its article rows.
        ''' </summary>
        Public Property UniVenta_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.UniVenta_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UniVenta_SubFam' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.UniVenta_SubFamColumn) = value
            End Set
        End Property

        Public Property ImpVenta_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.ImpVenta_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVenta_SubFam' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.ImpVenta_SubFamColumn) = value
            End Set
        End Property

        Public Property UPC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.UPC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_SubFam' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.UPC_SubFamColumn) = value
            End Set
        End Property

        Public Property PMC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.PMC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_SubFam' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.PMC_SubFamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Percentage stored as supplied. Changing ImpVenta_SubFam or UPC_SubFam does not update
        ''' it.
        ''' </summary>
        Public Property PorcenBenefUPC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.PorcenBenefUPC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefUPC_SubFam' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.PorcenBenefUPC_SubFamColumn) = value
            End Set
        End Property

        Public Property ImpBenefUPC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.ImpBenefUPC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefUPC_SubFam' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.ImpBenefUPC_SubFamColumn) = value
            End Set
        End Property

        Public Property PorcenBenefPMC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.PorcenBenefPMC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefPMC_SubFam' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.PorcenBenefPMC_SubFamColumn) = value
            End Set
        End Property

        Public Property ImpBenefPMC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamilia1.ImpBenefPMC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefPMC_SubFam' in table 'DtSubFamilia1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamilia1.ImpBenefPMC_SubFamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the brand row whose Marca equals this row's Marca, found through
        ''' DtMarca1_DtSubFamilia1, or Nothing when no brand matches. Assigning a brand copies its
        ''' Marca into this row's Marca, which is part of the primary key, so the new (Marca, Linea)
        ''' pair can collide with an existing row.
        ''' </summary>
        Public Property DtMarca1Row() As DtMarca1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DtMarca1_DtSubFamilia1")),DtMarca1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DtMarca1_DtSubFamilia1"))
            End Set
        End Property

        ''' <summary>
        ''' Only the non-key columns have IsNull and SetNull methods, because Marca and Linea reject
        ''' DBNull.
        ''' </summary>
        Public Function IsSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.SubFamiliaColumn)
        End Function

        Public Sub SetSubFamiliaNull()
            Me(Me.tableDtSubFamilia1.SubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtSubFamilia1.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUniVenta_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.UniVenta_SubFamColumn)
        End Function

        Public Sub SetUniVenta_SubFamNull()
            Me(Me.tableDtSubFamilia1.UniVenta_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVenta_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.ImpVenta_SubFamColumn)
        End Function

        Public Sub SetImpVenta_SubFamNull()
            Me(Me.tableDtSubFamilia1.ImpVenta_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.UPC_SubFamColumn)
        End Function

        Public Sub SetUPC_SubFamNull()
            Me(Me.tableDtSubFamilia1.UPC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.PMC_SubFamColumn)
        End Function

        Public Sub SetPMC_SubFamNull()
            Me(Me.tableDtSubFamilia1.PMC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefUPC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.PorcenBenefUPC_SubFamColumn)
        End Function

        Public Sub SetPorcenBenefUPC_SubFamNull()
            Me(Me.tableDtSubFamilia1.PorcenBenefUPC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefUPC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.ImpBenefUPC_SubFamColumn)
        End Function

        Public Sub SetImpBenefUPC_SubFamNull()
            Me(Me.tableDtSubFamilia1.ImpBenefUPC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefPMC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.PorcenBenefPMC_SubFamColumn)
        End Function

        Public Sub SetPorcenBenefPMC_SubFamNull()
            Me(Me.tableDtSubFamilia1.PorcenBenefPMC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefPMC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamilia1.ImpBenefPMC_SubFamColumn)
        End Function

        Public Sub SetImpBenefPMC_SubFamNull()
            Me(Me.tableDtSubFamilia1.ImpBenefPMC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the articles whose Marca and Linea both equal this row's pair. With this row at
        ''' (2, 14), articles (2, 14) are returned and (2, 15) is not. If the relation
        ''' DtSubFamilia1_DtArticulos1 is missing, a zero-length array is returned instead.
        ''' </summary>
        Public Function GetDtArticulos1Rows() As DtArticulos1Row()
            If (Me.Table.ChildRelations("DtSubFamilia1_DtArticulos1") Is Nothing) Then
                Return New DtArticulos1Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DtSubFamilia1_DtArticulos1")),DtArticulos1Row())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Immutable event data for the DtSubFamilia1 events.
    ''' </summary>
    Public Class DtSubFamilia1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtSubFamilia1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtSubFamilia1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtSubFamilia1Row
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
    ''' Signature of the four typed DtArticulos1 row events.
    ''' </summary>
    Public Delegate Sub DtArticulos1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtArticulos1RowChangeEvent)

    Partial Public Class DtArticulos1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtArticulos1Row)

        ''' <summary>
        ''' Unlike its parent tables, this one has no key. Marca and Linea accept DBNull and
        ''' duplicates, there is no FindBy method, and an article is tied to its subfamily only by
        ''' the pair of values it carries.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSubFamilia As Global.System.Data.DataColumn

        Private columnSubLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUniVenta_Articulo As Global.System.Data.DataColumn

        Private columnImpVenta_Articulo As Global.System.Data.DataColumn

        Private columnUPC_Articulo As Global.System.Data.DataColumn

        Private columnPMC_Articulo As Global.System.Data.DataColumn

        Private columnPorcenBenefUPC_Articulo As Global.System.Data.DataColumn

        Private columnImpBenefUPC_Articulo As Global.System.Data.DataColumn

        Private columnPorcenBenefPMC_Articulo As Global.System.Data.DataColumn

        Private columnImpBenefPMC_Articulo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtArticulos1 table with its fourteen columns and no constraints.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtArticulos1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden CaseSensitive, Locale and Namespace
        ''' from a plain table that belongs to a dataset.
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
        ''' Child-side columns of DtSubFamilia1_DtArticulos1 are Marca and Linea; SubFamilia,
        ''' SubLinea and Articulo are stored but not used by the relation.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamilia
            End Get
        End Property

        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UniVenta_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniVenta_Articulo
            End Get
        End Property

        Public ReadOnly Property ImpVenta_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVenta_Articulo
            End Get
        End Property

        Public ReadOnly Property UPC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Articulo
            End Get
        End Property

        Public ReadOnly Property PMC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Articulo
            End Get
        End Property

        Public ReadOnly Property PorcenBenefUPC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefUPC_Articulo
            End Get
        End Property

        Public ReadOnly Property ImpBenefUPC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefUPC_Articulo
            End Get
        End Property

        Public ReadOnly Property PorcenBenefPMC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefPMC_Articulo
            End Get
        End Property

        Public ReadOnly Property ImpBenefPMC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefPMC_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtArticulos1Row
            Get
                Return CType(Me.Rows(index),DtArticulos1Row)
            End Get
        End Property

        Public Event DtArticulos1RowChanging As DtArticulos1RowChangeEventHandler

        Public Event DtArticulos1RowChanged As DtArticulos1RowChangeEventHandler

        Public Event DtArticulos1RowDeleting As DtArticulos1RowChangeEventHandler

        Public Event DtArticulos1RowDeleted As DtArticulos1RowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row. With no key, only the row's origin and state are checked.
        ''' </summary>
        Public Overloads Sub AddDtArticulos1Row(ByVal row As DtArticulos1Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds an article row from fourteen positional values: the five code columns
        ''' Marca, Linea, SubFamilia, SubLinea and Articulo, then Descripcion and the eight Decimal
        ''' totals. Since all the codes are value types, this overload always links the row to the
        ''' subfamily with the same Marca and Linea, if one exists.
        ''' </summary>
        Public Overloads Function AddDtArticulos1Row(ByVal Marca As Decimal, ByVal Linea As Decimal, ByVal SubFamilia As Decimal, ByVal SubLinea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal UniVenta_Articulo As Decimal, ByVal ImpVenta_Articulo As Decimal, ByVal UPC_Articulo As Decimal, ByVal PMC_Articulo As Decimal, ByVal PorcenBenefUPC_Articulo As Decimal, ByVal ImpBenefUPC_Articulo As Decimal, ByVal PorcenBenefPMC_Articulo As Decimal, ByVal ImpBenefPMC_Articulo As Decimal) As DtArticulos1Row
            Dim rowDtArticulos1Row As DtArticulos1Row = CType(Me.NewRow,DtArticulos1Row)
            Dim columnValuesArray() As Object = New Object() {Marca, Linea, SubFamilia, SubLinea, Articulo, Descripcion, UniVenta_Articulo, ImpVenta_Articulo, UPC_Articulo, PMC_Articulo, PorcenBenefUPC_Articulo, ImpBenefUPC_Articulo, PorcenBenefPMC_Articulo, ImpBenefPMC_Articulo}
            rowDtArticulos1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtArticulos1Row)
            Return rowDtArticulos1Row
        End Function

        ''' <summary>
        ''' Clone copies the fourteen columns without rows and rebinds the fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtArticulos1DataTable = CType(MyBase.Clone,DtArticulos1DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base cloning a DtArticulos1DataTable instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtArticulos1DataTable()
        End Function

        ''' <summary>
        ''' Re-reads the fourteen column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubFamilia = MyBase.Columns("SubFamilia")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUniVenta_Articulo = MyBase.Columns("UniVenta_Articulo")
            Me.columnImpVenta_Articulo = MyBase.Columns("ImpVenta_Articulo")
            Me.columnUPC_Articulo = MyBase.Columns("UPC_Articulo")
            Me.columnPMC_Articulo = MyBase.Columns("PMC_Articulo")
            Me.columnPorcenBenefUPC_Articulo = MyBase.Columns("PorcenBenefUPC_Articulo")
            Me.columnImpBenefUPC_Articulo = MyBase.Columns("ImpBenefUPC_Articulo")
            Me.columnPorcenBenefPMC_Articulo = MyBase.Columns("PorcenBenefPMC_Articulo")
            Me.columnImpBenefPMC_Articulo = MyBase.Columns("ImpBenefPMC_Articulo")
        End Sub

        ''' <summary>
        ''' Creates the fourteen columns with default settings and no constraint, so the same
        ''' article code may appear in several rows.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubFamilia = New Global.System.Data.DataColumn("SubFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamilia)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUniVenta_Articulo = New Global.System.Data.DataColumn("UniVenta_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniVenta_Articulo)
            Me.columnImpVenta_Articulo = New Global.System.Data.DataColumn("ImpVenta_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVenta_Articulo)
            Me.columnUPC_Articulo = New Global.System.Data.DataColumn("UPC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Articulo)
            Me.columnPMC_Articulo = New Global.System.Data.DataColumn("PMC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Articulo)
            Me.columnPorcenBenefUPC_Articulo = New Global.System.Data.DataColumn("PorcenBenefUPC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefUPC_Articulo)
            Me.columnImpBenefUPC_Articulo = New Global.System.Data.DataColumn("ImpBenefUPC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefUPC_Articulo)
            Me.columnPorcenBenefPMC_Articulo = New Global.System.Data.DataColumn("PorcenBenefPMC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefPMC_Articulo)
            Me.columnImpBenefPMC_Articulo = New Global.System.Data.DataColumn("ImpBenefPMC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefPMC_Articulo)
        End Sub

        ''' <summary>
        ''' Detached row with every column DBNull; it has no parent until Marca and Linea are set.
        ''' </summary>
        Public Function NewDtArticulos1Row() As DtArticulos1Row
            Return CType(Me.NewRow,DtArticulos1Row)
        End Function

        ''' <summary>
        ''' Produces DtArticulos1Row instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtArticulos1Row(builder)
        End Function

        ''' <summary>
        ''' Row class used for the arrays returned by DtSubFamilia1Row.GetDtArticulos1Rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtArticulos1Row)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtArticulos1RowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtArticulos1RowChanged(Me, New DtArticulos1RowChangeEvent(CType(e.Row,DtArticulos1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event after the untyped one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtArticulos1RowChanging(Me, New DtArticulos1RowChangeEvent(CType(e.Row,DtArticulos1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtArticulos1RowDeleted(Me, New DtArticulos1RowChangeEvent(CType(e.Row,DtArticulos1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtArticulos1RowDeleting(Me, New DtArticulos1RowChangeEvent(CType(e.Row,DtArticulos1Row), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the article row outright; the parent subfamily row is not touched.
        ''' </summary>
        Public Sub RemoveDtArticulos1Row(ByVal row As DtArticulos1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtArticulos1Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtArticulos1 table, cached for column access.
        ''' </summary>
        Private tableDtArticulos1 As DtArticulos1DataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtArticulos1 = CType(Me.Table,DtArticulos1DataTable)
        End Sub

        ''' <summary>
        ''' Unlike the parent tables, Marca here may be DBNull, so this getter has the Try and
        ''' throws StrongTypingException on a missing value.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marca' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea may also be DBNull; test IsLineaNull before reading it on rows that may not be
        ''' linked.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.LineaColumn) = value
            End Set
        End Property

        Public Property SubFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.SubFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubFamilia' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.SubFamiliaColumn) = value
            End Set
        End Property

        Public Property SubLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.SubLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLinea' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.SubLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Article code as supplied; no constraint makes it unique within the table.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Units sold for the article, stored as supplied.
        ''' </summary>
        Public Property UniVenta_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.UniVenta_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UniVenta_Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.UniVenta_ArticuloColumn) = value
            End Set
        End Property

        Public Property ImpVenta_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.ImpVenta_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVenta_Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.ImpVenta_ArticuloColumn) = value
            End Set
        End Property

        Public Property UPC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.UPC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.UPC_ArticuloColumn) = value
            End Set
        End Property

        Public Property PMC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.PMC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.PMC_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Percentage stored independently of the amount columns, so editing ImpVenta_Articulo
        ''' leaves it as it was.
        ''' </summary>
        Public Property PorcenBenefUPC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.PorcenBenefUPC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefUPC_Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.PorcenBenefUPC_ArticuloColumn) = value
            End Set
        End Property

        Public Property ImpBenefUPC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.ImpBenefUPC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefUPC_Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.ImpBenefUPC_ArticuloColumn) = value
            End Set
        End Property

        Public Property PorcenBenefPMC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.PorcenBenefPMC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefPMC_Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.PorcenBenefPMC_ArticuloColumn) = value
            End Set
        End Property

        Public Property ImpBenefPMC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulos1.ImpBenefPMC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefPMC_Articulo' in table 'DtArticulos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulos1.ImpBenefPMC_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the subfamily row with the same Marca and Linea, or Nothing when there is none,
        ''' including when either column is DBNull. Assigning a subfamily writes its Marca and Linea
        ''' into this row, moving the article under that parent.
        ''' </summary>
        Public Property DtSubFamilia1Row() As DtSubFamilia1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DtSubFamilia1_DtArticulos1")),DtSubFamilia1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DtSubFamilia1_DtArticulos1"))
            End Set
        End Property

        ''' <summary>
        ''' Article rows can lose their link: SetMarcaNull or SetLineaNull keeps the row in the
        ''' table but detaches it from every subfamily, so it drops out of GetDtArticulos1Rows.
        ''' </summary>
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.MarcaColumn)
        End Function

        ''' <summary>
        ''' After this the row's DtSubFamilia1Row is Nothing, and reading Marca throws
        ''' StrongTypingException.
        ''' </summary>
        Public Sub SetMarcaNull()
            Me(Me.tableDtArticulos1.MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDtArticulos1.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.SubFamiliaColumn)
        End Function

        Public Sub SetSubFamiliaNull()
            Me(Me.tableDtArticulos1.SubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.SubLineaColumn)
        End Function

        Public Sub SetSubLineaNull()
            Me(Me.tableDtArticulos1.SubLineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtArticulos1.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtArticulos1.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUniVenta_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.UniVenta_ArticuloColumn)
        End Function

        Public Sub SetUniVenta_ArticuloNull()
            Me(Me.tableDtArticulos1.UniVenta_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVenta_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.ImpVenta_ArticuloColumn)
        End Function

        Public Sub SetImpVenta_ArticuloNull()
            Me(Me.tableDtArticulos1.ImpVenta_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.UPC_ArticuloColumn)
        End Function

        Public Sub SetUPC_ArticuloNull()
            Me(Me.tableDtArticulos1.UPC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.PMC_ArticuloColumn)
        End Function

        Public Sub SetPMC_ArticuloNull()
            Me(Me.tableDtArticulos1.PMC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefUPC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.PorcenBenefUPC_ArticuloColumn)
        End Function

        Public Sub SetPorcenBenefUPC_ArticuloNull()
            Me(Me.tableDtArticulos1.PorcenBenefUPC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefUPC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.ImpBenefUPC_ArticuloColumn)
        End Function

        Public Sub SetImpBenefUPC_ArticuloNull()
            Me(Me.tableDtArticulos1.ImpBenefUPC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefPMC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.PorcenBenefPMC_ArticuloColumn)
        End Function

        Public Sub SetPorcenBenefPMC_ArticuloNull()
            Me(Me.tableDtArticulos1.PorcenBenefPMC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefPMC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulos1.ImpBenefPMC_ArticuloColumn)
        End Function

        Public Sub SetImpBenefPMC_ArticuloNull()
            Me(Me.tableDtArticulos1.ImpBenefPMC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Immutable event data for the DtArticulos1 events.
    ''' </summary>
    Public Class DtArticulos1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtArticulos1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtArticulos1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtArticulos1Row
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
    ''' Signature of the four typed DtMarcaDos row events.
    ''' </summary>
    Public Delegate Sub DtMarcaDosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtMarcaDosRowChangeEvent)

    Partial Public Class DtMarcaDosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtMarcaDosRow)

        ''' <summary>
        ''' Marca is the primary key of this table, as in DtMarca1. The other twelve columns are
        ''' Descripcion plus Decimal figures for purchase units, UPC, PMC, units and amount sold,
        ''' current stock, Temp1 to Temp4 and TempResto.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUdsCompra As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnUdsVenta As Global.System.Data.DataColumn

        Private columnImpVenta As Global.System.Data.DataColumn

        Private columnStockActual As Global.System.Data.DataColumn

        ''' <summary>
        ''' Temp1 to Temp4 and TempResto are plain nullable Decimal columns; nothing in the table
        ''' relates them to one another.
        ''' </summary>
        Private columnTemp1 As Global.System.Data.DataColumn

        Private columnTemp2 As Global.System.Data.DataColumn

        Private columnTemp3 As Global.System.Data.DataColumn

        Private columnTemp4 As Global.System.Data.DataColumn

        Private columnTempResto As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtMarcaDos table with its thirteen columns and the primary key on
        ''' Marca.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtMarcaDos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden CaseSensitive, Locale and Namespace
        ''' from a plain table that belongs to a dataset; no columns or key are copied.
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
        ''' Key column, and parent side of DtMarcaDos_DtSubFamiliaDos.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UdsCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsCompra
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property UdsVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsVenta
            End Get
        End Property

        Public ReadOnly Property ImpVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVenta
            End Get
        End Property

        Public ReadOnly Property StockActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockActual
            End Get
        End Property

        Public ReadOnly Property Temp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp1
            End Get
        End Property

        Public ReadOnly Property Temp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp2
            End Get
        End Property

        Public ReadOnly Property Temp3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp3
            End Get
        End Property

        Public ReadOnly Property Temp4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp4
            End Get
        End Property

        Public ReadOnly Property TempRestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempResto
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtMarcaDosRow
            Get
                Return CType(Me.Rows(index),DtMarcaDosRow)
            End Get
        End Property

        Public Event DtMarcaDosRowChanging As DtMarcaDosRowChangeEventHandler

        Public Event DtMarcaDosRowChanged As DtMarcaDosRowChangeEventHandler

        Public Event DtMarcaDosRowDeleting As DtMarcaDosRowChangeEventHandler

        Public Event DtMarcaDosRowDeleted As DtMarcaDosRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row whose Marca is set and new to the table.
        ''' </summary>
        Public Overloads Sub AddDtMarcaDosRow(ByVal row As DtMarcaDosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a brand row from thirteen positional values ending with Temp1, Temp2,
        ''' Temp3, Temp4 and TempResto. A repeated Marca makes Rows.Add throw ConstraintException,
        ''' and the row is not added.
        ''' </summary>
        Public Overloads Function AddDtMarcaDosRow(ByVal Marca As Decimal, ByVal Descripcion As String, ByVal UdsCompra As Decimal, ByVal UPC As Decimal, ByVal PMC As Decimal, ByVal UdsVenta As Decimal, ByVal ImpVenta As Decimal, ByVal StockActual As Decimal, ByVal Temp1 As Decimal, ByVal Temp2 As Decimal, ByVal Temp3 As Decimal, ByVal Temp4 As Decimal, ByVal TempResto As Decimal) As DtMarcaDosRow
            Dim rowDtMarcaDosRow As DtMarcaDosRow = CType(Me.NewRow,DtMarcaDosRow)
            Dim columnValuesArray() As Object = New Object() {Marca, Descripcion, UdsCompra, UPC, PMC, UdsVenta, ImpVenta, StockActual, Temp1, Temp2, Temp3, Temp4, TempResto}
            rowDtMarcaDosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtMarcaDosRow)
            Return rowDtMarcaDosRow
        End Function

        ''' <summary>
        ''' Primary-key lookup. With brands 7 and 30 in the table, FindByMarca(30) returns the
        ''' second row and FindByMarca(31) returns Nothing.
        ''' </summary>
        Public Function FindByMarca(ByVal Marca As Decimal) As DtMarcaDosRow
            Return CType(Me.Rows.Find(New Object() {Marca}),DtMarcaDosRow)
        End Function

        ''' <summary>
        ''' Clone copies the columns and key without rows and rebinds the fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtMarcaDosDataTable = CType(MyBase.Clone,DtMarcaDosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base cloning a DtMarcaDosDataTable instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtMarcaDosDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the thirteen column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUdsCompra = MyBase.Columns("UdsCompra")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUdsVenta = MyBase.Columns("UdsVenta")
            Me.columnImpVenta = MyBase.Columns("ImpVenta")
            Me.columnStockActual = MyBase.Columns("StockActual")
            Me.columnTemp1 = MyBase.Columns("Temp1")
            Me.columnTemp2 = MyBase.Columns("Temp2")
            Me.columnTemp3 = MyBase.Columns("Temp3")
            Me.columnTemp4 = MyBase.Columns("Temp4")
            Me.columnTempResto = MyBase.Columns("TempResto")
        End Sub

        ''' <summary>
        ''' Creates thirteen columns and then the primary key on Marca.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUdsCompra = New Global.System.Data.DataColumn("UdsCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsCompra)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUdsVenta = New Global.System.Data.DataColumn("UdsVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsVenta)
            Me.columnImpVenta = New Global.System.Data.DataColumn("ImpVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVenta)
            Me.columnStockActual = New Global.System.Data.DataColumn("StockActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockActual)
            Me.columnTemp1 = New Global.System.Data.DataColumn("Temp1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp1)
            Me.columnTemp2 = New Global.System.Data.DataColumn("Temp2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp2)
            Me.columnTemp3 = New Global.System.Data.DataColumn("Temp3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp3)
            Me.columnTemp4 = New Global.System.Data.DataColumn("Temp4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp4)
            Me.columnTempResto = New Global.System.Data.DataColumn("TempResto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempResto)
            ' True makes Marca the primary key that FindByMarca searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMarca}, true))
            ' No brand row without Marca is accepted.
            Me.columnMarca.AllowDBNull = false
            ' Single-column uniqueness, matching Constraint1.
            Me.columnMarca.Unique = true
        End Sub

        ''' <summary>
        ''' Detached row with every column DBNull; Marca must be set before adding.
        ''' </summary>
        Public Function NewDtMarcaDosRow() As DtMarcaDosRow
            Return CType(Me.NewRow,DtMarcaDosRow)
        End Function

        ''' <summary>
        ''' Produces DtMarcaDosRow instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtMarcaDosRow(builder)
        End Function

        ''' <summary>
        ''' Row class used for this table's row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtMarcaDosRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtMarcaDosRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtMarcaDosRowChanged(Me, New DtMarcaDosRowChangeEvent(CType(e.Row,DtMarcaDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event after the untyped one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtMarcaDosRowChanging(Me, New DtMarcaDosRowChangeEvent(CType(e.Row,DtMarcaDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtMarcaDosRowDeleted(Me, New DtMarcaDosRowChangeEvent(CType(e.Row,DtMarcaDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtMarcaDosRowDeleting(Me, New DtMarcaDosRowChangeEvent(CType(e.Row,DtMarcaDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the brand outright; its DtSubFamiliaDos rows remain, with no parent.
        ''' </summary>
        Public Sub RemoveDtMarcaDosRow(ByVal row As DtMarcaDosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtMarcaDosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtMarcaDos table, cached for column access.
        ''' </summary>
        Private tableDtMarcaDos As DtMarcaDosDataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtMarcaDos = CType(Me.Table,DtMarcaDosDataTable)
        End Sub

        ''' <summary>
        ''' Key column read without Try; an unset Marca on a detached row throws a plain
        ''' InvalidCastException.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Return CType(Me(Me.tableDtMarcaDos.MarcaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtMarcaDos.MarcaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Purchase units as supplied; DBNull reads throw StrongTypingException.
        ''' </summary>
        Public Property UdsCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.UdsCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCompra' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.UdsCompraColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.UPCColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.PMCColumn) = value
            End Set
        End Property

        Public Property UdsVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.UdsVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsVenta' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.UdsVentaColumn) = value
            End Set
        End Property

        Public Property ImpVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.ImpVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVenta' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.ImpVentaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Current stock figure as supplied; the table keeps it independent of UdsCompra and
        ''' UdsVenta.
        ''' </summary>
        Public Property StockActual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.StockActualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockActual' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.StockActualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Temp1 to Temp4 and TempResto are read and written alike: Decimal, nullable, and
        ''' StrongTypingException on a DBNull read.
        ''' </summary>
        Public Property Temp1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.Temp1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp1' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.Temp1Column) = value
            End Set
        End Property

        Public Property Temp2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.Temp2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp2' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.Temp2Column) = value
            End Set
        End Property

        Public Property Temp3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.Temp3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp3' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.Temp3Column) = value
            End Set
        End Property

        Public Property Temp4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.Temp4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp4' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.Temp4Column) = value
            End Set
        End Property

        Public Property TempResto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaDos.TempRestoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempResto' in table 'DtMarcaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaDos.TempRestoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No IsMarcaNull pair exists, because the key column rejects DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtMarcaDos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCompraNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.UdsCompraColumn)
        End Function

        Public Sub SetUdsCompraNull()
            Me(Me.tableDtMarcaDos.UdsCompraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableDtMarcaDos.UPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableDtMarcaDos.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsVentaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.UdsVentaColumn)
        End Function

        Public Sub SetUdsVentaNull()
            Me(Me.tableDtMarcaDos.UdsVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVentaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.ImpVentaColumn)
        End Function

        Public Sub SetImpVentaNull()
            Me(Me.tableDtMarcaDos.ImpVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockActualNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.StockActualColumn)
        End Function

        Public Sub SetStockActualNull()
            Me(Me.tableDtMarcaDos.StockActualColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Temp1 has not been filled in for this brand.
        ''' </summary>
        Public Function IsTemp1Null() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.Temp1Column)
        End Function

        Public Sub SetTemp1Null()
            Me(Me.tableDtMarcaDos.Temp1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemp2Null() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.Temp2Column)
        End Function

        Public Sub SetTemp2Null()
            Me(Me.tableDtMarcaDos.Temp2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemp3Null() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.Temp3Column)
        End Function

        Public Sub SetTemp3Null()
            Me(Me.tableDtMarcaDos.Temp3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemp4Null() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.Temp4Column)
        End Function

        Public Sub SetTemp4Null()
            Me(Me.tableDtMarcaDos.Temp4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTempRestoNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaDos.TempRestoColumn)
        End Function

        Public Sub SetTempRestoNull()
            Me(Me.tableDtMarcaDos.TempRestoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the DtSubFamiliaDos rows whose Marca equals this brand's, or a zero-length array
        ''' if the relation DtMarcaDos_DtSubFamiliaDos is missing.
        ''' </summary>
        Public Function GetDtSubFamiliaDosRows() As DtSubFamiliaDosRow()
            If (Me.Table.ChildRelations("DtMarcaDos_DtSubFamiliaDos") Is Nothing) Then
                Return New DtSubFamiliaDosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DtMarcaDos_DtSubFamiliaDos")),DtSubFamiliaDosRow())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Immutable event data for the DtMarcaDos events.
    ''' </summary>
    Public Class DtMarcaDosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtMarcaDosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtMarcaDosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtMarcaDosRow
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
    ''' Signature of the four typed DtSubFamiliaDos row events.
    ''' </summary>
    Public Delegate Sub DtSubFamiliaDosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtSubFamiliaDosRowChangeEvent)

    Partial Public Class DtSubFamiliaDosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSubFamiliaDosRow)

        ''' <summary>
        ''' Primary key (Marca, Linea), as in DtSubFamilia1. The remaining columns mirror DtMarcaDos
        ''' with a SubFam suffix on the purchase, cost, sales and stock columns, while Temp1 to
        ''' Temp4 and TempResto keep the same names.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSubFamilia As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUdsCompraSubFam As Global.System.Data.DataColumn

        Private columnUPCSubFam As Global.System.Data.DataColumn

        Private columnPMCSubFam As Global.System.Data.DataColumn

        Private columnUdsVentaSubFam As Global.System.Data.DataColumn

        Private columnImpVentaSubFam As Global.System.Data.DataColumn

        Private columnStockActualSubFam As Global.System.Data.DataColumn

        Private columnTemp1 As Global.System.Data.DataColumn

        Private columnTemp2 As Global.System.Data.DataColumn

        Private columnTemp3 As Global.System.Data.DataColumn

        Private columnTemp4 As Global.System.Data.DataColumn

        Private columnTempResto As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtSubFamiliaDos table with fifteen columns and the composite primary
        ''' key.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSubFamiliaDos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden CaseSensitive, Locale and Namespace
        ''' from a plain table that belongs to a dataset.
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
        ''' Key column and child side of DtMarcaDos_DtSubFamiliaDos.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        ''' <summary>
        ''' Second key column; together with Marca it forms the parent side of
        ''' DtSubFamiliaDos_DtArticulosDos.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamilia
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UdsCompraSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsCompraSubFam
            End Get
        End Property

        Public ReadOnly Property UPCSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPCSubFam
            End Get
        End Property

        Public ReadOnly Property PMCSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMCSubFam
            End Get
        End Property

        Public ReadOnly Property UdsVentaSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsVentaSubFam
            End Get
        End Property

        Public ReadOnly Property ImpVentaSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVentaSubFam
            End Get
        End Property

        Public ReadOnly Property StockActualSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockActualSubFam
            End Get
        End Property

        Public ReadOnly Property Temp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp1
            End Get
        End Property

        Public ReadOnly Property Temp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp2
            End Get
        End Property

        Public ReadOnly Property Temp3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp3
            End Get
        End Property

        Public ReadOnly Property Temp4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp4
            End Get
        End Property

        Public ReadOnly Property TempRestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempResto
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtSubFamiliaDosRow
            Get
                Return CType(Me.Rows(index),DtSubFamiliaDosRow)
            End Get
        End Property

        Public Event DtSubFamiliaDosRowChanging As DtSubFamiliaDosRowChangeEventHandler

        Public Event DtSubFamiliaDosRowChanged As DtSubFamiliaDosRowChangeEventHandler

        Public Event DtSubFamiliaDosRowDeleting As DtSubFamiliaDosRowChangeEventHandler

        Public Event DtSubFamiliaDosRowDeleted As DtSubFamiliaDosRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row whose (Marca, Linea) pair is set and new to the table.
        ''' </summary>
        Public Overloads Sub AddDtSubFamiliaDosRow(ByVal row As DtSubFamiliaDosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a subfamily row from fifteen positional values: Marca, Linea,
        ''' SubFamilia, Descripcion, the six SubFam figures, then Temp1 to Temp4 and TempResto. A
        ''' repeated (Marca, Linea) pair throws ConstraintException.
        ''' </summary>
        Public Overloads Function AddDtSubFamiliaDosRow(ByVal Marca As Decimal, ByVal Linea As Decimal, ByVal SubFamilia As Decimal, ByVal Descripcion As String, ByVal UdsCompraSubFam As Decimal, ByVal UPCSubFam As Decimal, ByVal PMCSubFam As Decimal, ByVal UdsVentaSubFam As Decimal, ByVal ImpVentaSubFam As Decimal, ByVal StockActualSubFam As Decimal, ByVal Temp1 As Decimal, ByVal Temp2 As Decimal, ByVal Temp3 As Decimal, ByVal Temp4 As Decimal, ByVal TempResto As Decimal) As DtSubFamiliaDosRow
            Dim rowDtSubFamiliaDosRow As DtSubFamiliaDosRow = CType(Me.NewRow,DtSubFamiliaDosRow)
            Dim columnValuesArray() As Object = New Object() {Marca, Linea, SubFamilia, Descripcion, UdsCompraSubFam, UPCSubFam, PMCSubFam, UdsVentaSubFam, ImpVentaSubFam, StockActualSubFam, Temp1, Temp2, Temp3, Temp4, TempResto}
            rowDtSubFamiliaDosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtSubFamiliaDosRow)
            Return rowDtSubFamiliaDosRow
        End Function

        ''' <summary>
        ''' Finds by the (Marca, Linea) key in that order. FindByMarcaLinea(7, 2) returns the row
        ''' with Marca 7 and Linea 2, or Nothing if there is none.
        ''' </summary>
        Public Function FindByMarcaLinea(ByVal Marca As Decimal, ByVal Linea As Decimal) As DtSubFamiliaDosRow
            Return CType(Me.Rows.Find(New Object() {Marca, Linea}),DtSubFamiliaDosRow)
        End Function

        ''' <summary>
        ''' Clone copies columns and the composite key, then rebinds the fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSubFamiliaDosDataTable = CType(MyBase.Clone,DtSubFamiliaDosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base cloning a DtSubFamiliaDosDataTable instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSubFamiliaDosDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the fifteen column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubFamilia = MyBase.Columns("SubFamilia")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUdsCompraSubFam = MyBase.Columns("UdsCompraSubFam")
            Me.columnUPCSubFam = MyBase.Columns("UPCSubFam")
            Me.columnPMCSubFam = MyBase.Columns("PMCSubFam")
            Me.columnUdsVentaSubFam = MyBase.Columns("UdsVentaSubFam")
            Me.columnImpVentaSubFam = MyBase.Columns("ImpVentaSubFam")
            Me.columnStockActualSubFam = MyBase.Columns("StockActualSubFam")
            Me.columnTemp1 = MyBase.Columns("Temp1")
            Me.columnTemp2 = MyBase.Columns("Temp2")
            Me.columnTemp3 = MyBase.Columns("Temp3")
            Me.columnTemp4 = MyBase.Columns("Temp4")
            Me.columnTempResto = MyBase.Columns("TempResto")
        End Sub

        ''' <summary>
        ''' Creates fifteen columns and then the key over Marca and Linea.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubFamilia = New Global.System.Data.DataColumn("SubFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamilia)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUdsCompraSubFam = New Global.System.Data.DataColumn("UdsCompraSubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsCompraSubFam)
            Me.columnUPCSubFam = New Global.System.Data.DataColumn("UPCSubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCSubFam)
            Me.columnPMCSubFam = New Global.System.Data.DataColumn("PMCSubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMCSubFam)
            Me.columnUdsVentaSubFam = New Global.System.Data.DataColumn("UdsVentaSubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsVentaSubFam)
            Me.columnImpVentaSubFam = New Global.System.Data.DataColumn("ImpVentaSubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVentaSubFam)
            Me.columnStockActualSubFam = New Global.System.Data.DataColumn("StockActualSubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockActualSubFam)
            Me.columnTemp1 = New Global.System.Data.DataColumn("Temp1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp1)
            Me.columnTemp2 = New Global.System.Data.DataColumn("Temp2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp2)
            Me.columnTemp3 = New Global.System.Data.DataColumn("Temp3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp3)
            Me.columnTemp4 = New Global.System.Data.DataColumn("Temp4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp4)
            Me.columnTempResto = New Global.System.Data.DataColumn("TempResto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempResto)
            ' The primary key spans both columns, so Marca 7 can appear with several Linea values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMarca, Me.columnLinea}, true))
            ' Both key columns reject DBNull; neither is unique on its own.
            Me.columnMarca.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Detached row with every column DBNull; Marca and Linea must be set before adding.
        ''' </summary>
        Public Function NewDtSubFamiliaDosRow() As DtSubFamiliaDosRow
            Return CType(Me.NewRow,DtSubFamiliaDosRow)
        End Function

        ''' <summary>
        ''' Produces DtSubFamiliaDosRow instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSubFamiliaDosRow(builder)
        End Function

        ''' <summary>
        ''' Row class for the arrays returned by DtMarcaDosRow.GetDtSubFamiliaDosRows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSubFamiliaDosRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtSubFamiliaDosRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSubFamiliaDosRowChanged(Me, New DtSubFamiliaDosRowChangeEvent(CType(e.Row,DtSubFamiliaDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event after the untyped one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSubFamiliaDosRowChanging(Me, New DtSubFamiliaDosRowChangeEvent(CType(e.Row,DtSubFamiliaDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSubFamiliaDosRowDeleted(Me, New DtSubFamiliaDosRowChangeEvent(CType(e.Row,DtSubFamiliaDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSubFamiliaDosRowDeleting(Me, New DtSubFamiliaDosRowChangeEvent(CType(e.Row,DtSubFamiliaDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright; its DtArticulosDos rows remain, with no parent.
        ''' </summary>
        Public Sub RemoveDtSubFamiliaDosRow(ByVal row As DtSubFamiliaDosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSubFamiliaDosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtSubFamiliaDos table, cached for column access.
        ''' </summary>
        Private tableDtSubFamiliaDos As DtSubFamiliaDosDataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSubFamiliaDos = CType(Me.Table,DtSubFamiliaDosDataTable)
        End Sub

        ''' <summary>
        ''' Key column read without Try; it cannot be DBNull once the row is in the table.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Return CType(Me(Me.tableDtSubFamiliaDos.MarcaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second key column, read without Try for the same reason.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableDtSubFamiliaDos.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubFamilia is outside the key and may be DBNull.
        ''' </summary>
        Public Property SubFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.SubFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubFamilia' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.SubFamiliaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.DescripcionColumn) = value
            End Set
        End Property

        Public Property UdsCompraSubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.UdsCompraSubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCompraSubFam' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.UdsCompraSubFamColumn) = value
            End Set
        End Property

        Public Property UPCSubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.UPCSubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPCSubFam' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.UPCSubFamColumn) = value
            End Set
        End Property

        Public Property PMCSubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.PMCSubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMCSubFam' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.PMCSubFamColumn) = value
            End Set
        End Property

        Public Property UdsVentaSubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.UdsVentaSubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsVentaSubFam' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.UdsVentaSubFamColumn) = value
            End Set
        End Property

        Public Property ImpVentaSubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.ImpVentaSubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVentaSubFam' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.ImpVentaSubFamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Current stock for the subfamily as supplied, not summed from the article rows.
        ''' </summary>
        Public Property StockActualSubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.StockActualSubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockActualSubFam' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.StockActualSubFamColumn) = value
            End Set
        End Property

        Public Property Temp1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.Temp1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp1' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.Temp1Column) = value
            End Set
        End Property

        Public Property Temp2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.Temp2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp2' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.Temp2Column) = value
            End Set
        End Property

        Public Property Temp3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.Temp3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp3' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.Temp3Column) = value
            End Set
        End Property

        Public Property Temp4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.Temp4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp4' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.Temp4Column) = value
            End Set
        End Property

        Public Property TempResto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaDos.TempRestoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempResto' in table 'DtSubFamiliaDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaDos.TempRestoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Brand row with the same Marca, through DtMarcaDos_DtSubFamiliaDos, or Nothing. Assigning
        ''' one overwrites this row's Marca, a key column, and can therefore clash with an existing
        ''' (Marca, Linea) pair.
        ''' </summary>
        Public Property DtMarcaDosRow() As DtMarcaDosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DtMarcaDos_DtSubFamiliaDos")),DtMarcaDosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DtMarcaDos_DtSubFamiliaDos"))
            End Set
        End Property

        ''' <summary>
        ''' Null checks exist only for non-key columns; Marca and Linea reject DBNull.
        ''' </summary>
        Public Function IsSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.SubFamiliaColumn)
        End Function

        Public Sub SetSubFamiliaNull()
            Me(Me.tableDtSubFamiliaDos.SubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtSubFamiliaDos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCompraSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.UdsCompraSubFamColumn)
        End Function

        Public Sub SetUdsCompraSubFamNull()
            Me(Me.tableDtSubFamiliaDos.UdsCompraSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.UPCSubFamColumn)
        End Function

        Public Sub SetUPCSubFamNull()
            Me(Me.tableDtSubFamiliaDos.UPCSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.PMCSubFamColumn)
        End Function

        Public Sub SetPMCSubFamNull()
            Me(Me.tableDtSubFamiliaDos.PMCSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsVentaSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.UdsVentaSubFamColumn)
        End Function

        Public Sub SetUdsVentaSubFamNull()
            Me(Me.tableDtSubFamiliaDos.UdsVentaSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVentaSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.ImpVentaSubFamColumn)
        End Function

        Public Sub SetImpVentaSubFamNull()
            Me(Me.tableDtSubFamiliaDos.ImpVentaSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockActualSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.StockActualSubFamColumn)
        End Function

        Public Sub SetStockActualSubFamNull()
            Me(Me.tableDtSubFamiliaDos.StockActualSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemp1Null() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.Temp1Column)
        End Function

        Public Sub SetTemp1Null()
            Me(Me.tableDtSubFamiliaDos.Temp1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemp2Null() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.Temp2Column)
        End Function

        Public Sub SetTemp2Null()
            Me(Me.tableDtSubFamiliaDos.Temp2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemp3Null() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.Temp3Column)
        End Function

        Public Sub SetTemp3Null()
            Me(Me.tableDtSubFamiliaDos.Temp3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemp4Null() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.Temp4Column)
        End Function

        Public Sub SetTemp4Null()
            Me(Me.tableDtSubFamiliaDos.Temp4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTempRestoNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaDos.TempRestoColumn)
        End Function

        Public Sub SetTempRestoNull()
            Me(Me.tableDtSubFamiliaDos.TempRestoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the DtArticulosDos rows matching this row's Marca and Linea. With this row at
        ''' (7, 2), an article at (7, 2) is included and one at (8, 2) is not. A zero-length array
        ''' comes back if the relation is missing.
        ''' </summary>
        Public Function GetDtArticulosDosRows() As DtArticulosDosRow()
            If (Me.Table.ChildRelations("DtSubFamiliaDos_DtArticulosDos") Is Nothing) Then
                Return New DtArticulosDosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DtSubFamiliaDos_DtArticulosDos")),DtArticulosDosRow())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Immutable event data for the DtSubFamiliaDos events.
    ''' </summary>
    Public Class DtSubFamiliaDosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtSubFamiliaDosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtSubFamiliaDosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtSubFamiliaDosRow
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
    ''' Signature of the four typed DtArticulosDos row events.
    ''' </summary>
    Public Delegate Sub DtArticulosDosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtArticulosDosRowChangeEvent)

    Partial Public Class DtArticulosDosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtArticulosDosRow)

        ''' <summary>
        ''' No key: Marca and Linea accept DBNull and duplicates, and they are the only columns
        ''' DtSubFamiliaDos_DtArticulosDos compares. There are seventeen columns in all, including
        ''' the Strings Definicion1, Definicion2 and Temporada and the Decimals D1 and D2.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSubFamilia As Global.System.Data.DataColumn

        Private columnSubLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDefinicion1 As Global.System.Data.DataColumn

        Private columnDefinicion2 As Global.System.Data.DataColumn

        Private columnUdsCompraArt As Global.System.Data.DataColumn

        Private columnUPCArt As Global.System.Data.DataColumn

        Private columnPMCArt As Global.System.Data.DataColumn

        Private columnUdsVentaArt As Global.System.Data.DataColumn

        Private columnImpVentaArt As Global.System.Data.DataColumn

        Private columnStockActualArt As Global.System.Data.DataColumn

        ''' <summary>
        ''' D1 and D2 are nullable Decimal columns like the others.
        ''' </summary>
        Private columnD1 As Global.System.Data.DataColumn

        Private columnD2 As Global.System.Data.DataColumn

        Private columnTemporada As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtArticulosDos table with its seventeen columns and no constraints.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtArticulosDos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden CaseSensitive, Locale and Namespace
        ''' from a plain table that belongs to a dataset.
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
        ''' Child-side key column of DtSubFamiliaDos_DtArticulosDos; DBNull here leaves the article
        ''' without a parent.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamilia
            End Get
        End Property

        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Definicion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefinicion1
            End Get
        End Property

        Public ReadOnly Property Definicion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefinicion2
            End Get
        End Property

        Public ReadOnly Property UdsCompraArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsCompraArt
            End Get
        End Property

        Public ReadOnly Property UPCArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPCArt
            End Get
        End Property

        Public ReadOnly Property PMCArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMCArt
            End Get
        End Property

        Public ReadOnly Property UdsVentaArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsVentaArt
            End Get
        End Property

        Public ReadOnly Property ImpVentaArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVentaArt
            End Get
        End Property

        Public ReadOnly Property StockActualArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockActualArt
            End Get
        End Property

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

        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtArticulosDosRow
            Get
                Return CType(Me.Rows(index),DtArticulosDosRow)
            End Get
        End Property

        Public Event DtArticulosDosRowChanging As DtArticulosDosRowChangeEventHandler

        Public Event DtArticulosDosRowChanged As DtArticulosDosRowChangeEventHandler

        Public Event DtArticulosDosRowDeleting As DtArticulosDosRowChangeEventHandler

        Public Event DtArticulosDosRowDeleted As DtArticulosDosRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared article row; no key is checked.
        ''' </summary>
        Public Overloads Sub AddDtArticulosDosRow(ByVal row As DtArticulosDosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds an article row from seventeen positional values in InitClass order: the
        ''' five codes, Descripcion, Definicion1, Definicion2, the six Art figures, D1, D2 and
        ''' Temporada. Three of these are Strings, placed at positions 6, 7 and 17, so a misplaced
        ''' argument can put text into a Decimal column and make the assignment throw.
        ''' </summary>
        Public Overloads Function AddDtArticulosDosRow(ByVal Marca As Decimal, ByVal Linea As Decimal, ByVal SubFamilia As Decimal, ByVal SubLinea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Definicion1 As String, ByVal Definicion2 As String, ByVal UdsCompraArt As Decimal, ByVal UPCArt As Decimal, ByVal PMCArt As Decimal, ByVal UdsVentaArt As Decimal, ByVal ImpVentaArt As Decimal, ByVal StockActualArt As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal Temporada As String) As DtArticulosDosRow
            Dim rowDtArticulosDosRow As DtArticulosDosRow = CType(Me.NewRow,DtArticulosDosRow)
            Dim columnValuesArray() As Object = New Object() {Marca, Linea, SubFamilia, SubLinea, Articulo, Descripcion, Definicion1, Definicion2, UdsCompraArt, UPCArt, PMCArt, UdsVentaArt, ImpVentaArt, StockActualArt, D1, D2, Temporada}
            rowDtArticulosDosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtArticulosDosRow)
            Return rowDtArticulosDosRow
        End Function

        ''' <summary>
        ''' Clone copies the seventeen columns and rebinds the fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtArticulosDosDataTable = CType(MyBase.Clone,DtArticulosDosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base cloning a DtArticulosDosDataTable instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtArticulosDosDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the seventeen column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubFamilia = MyBase.Columns("SubFamilia")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDefinicion1 = MyBase.Columns("Definicion1")
            Me.columnDefinicion2 = MyBase.Columns("Definicion2")
            Me.columnUdsCompraArt = MyBase.Columns("UdsCompraArt")
            Me.columnUPCArt = MyBase.Columns("UPCArt")
            Me.columnPMCArt = MyBase.Columns("PMCArt")
            Me.columnUdsVentaArt = MyBase.Columns("UdsVentaArt")
            Me.columnImpVentaArt = MyBase.Columns("ImpVentaArt")
            Me.columnStockActualArt = MyBase.Columns("StockActualArt")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnTemporada = MyBase.Columns("Temporada")
        End Sub

        ''' <summary>
        ''' Creates seventeen columns with default settings and no constraint.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubFamilia = New Global.System.Data.DataColumn("SubFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamilia)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDefinicion1 = New Global.System.Data.DataColumn("Definicion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefinicion1)
            Me.columnDefinicion2 = New Global.System.Data.DataColumn("Definicion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefinicion2)
            Me.columnUdsCompraArt = New Global.System.Data.DataColumn("UdsCompraArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsCompraArt)
            Me.columnUPCArt = New Global.System.Data.DataColumn("UPCArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCArt)
            Me.columnPMCArt = New Global.System.Data.DataColumn("PMCArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMCArt)
            Me.columnUdsVentaArt = New Global.System.Data.DataColumn("UdsVentaArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsVentaArt)
            Me.columnImpVentaArt = New Global.System.Data.DataColumn("ImpVentaArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVentaArt)
            Me.columnStockActualArt = New Global.System.Data.DataColumn("StockActualArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockActualArt)
            ' D1 and D2 are created as Decimal columns, with nothing attached beyond the type.
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
        End Sub

        ''' <summary>
        ''' Detached row with all columns DBNull; it has no parent until Marca and Linea are set.
        ''' </summary>
        Public Function NewDtArticulosDosRow() As DtArticulosDosRow
            Return CType(Me.NewRow,DtArticulosDosRow)
        End Function

        ''' <summary>
        ''' Produces DtArticulosDosRow instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtArticulosDosRow(builder)
        End Function

        ''' <summary>
        ''' Row class for the arrays returned by DtSubFamiliaDosRow.GetDtArticulosDosRows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtArticulosDosRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtArticulosDosRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtArticulosDosRowChanged(Me, New DtArticulosDosRowChangeEvent(CType(e.Row,DtArticulosDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event after the untyped one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtArticulosDosRowChanging(Me, New DtArticulosDosRowChangeEvent(CType(e.Row,DtArticulosDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtArticulosDosRowDeleted(Me, New DtArticulosDosRowChangeEvent(CType(e.Row,DtArticulosDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtArticulosDosRowDeleting(Me, New DtArticulosDosRowChangeEvent(CType(e.Row,DtArticulosDosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the article row outright; its subfamily row is unaffected.
        ''' </summary>
        Public Sub RemoveDtArticulosDosRow(ByVal row As DtArticulosDosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtArticulosDosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtArticulosDos table, cached for column access.
        ''' </summary>
        Private tableDtArticulosDos As DtArticulosDosDataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtArticulosDos = CType(Me.Table,DtArticulosDosDataTable)
        End Sub

        ''' <summary>
        ''' Marca may be DBNull here, so the getter rethrows a failed cast as StrongTypingException.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marca' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.MarcaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.LineaColumn) = value
            End Set
        End Property

        Public Property SubFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.SubFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubFamilia' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.SubFamiliaColumn) = value
            End Set
        End Property

        Public Property SubLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.SubLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLinea' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.SubLineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Definicion1 and Definicion2 are free text; a DBNull value throws on read, so test
        ''' IsDefinicion1Null or IsDefinicion2Null first.
        ''' </summary>
        Public Property Definicion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.Definicion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Definicion1' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.Definicion1Column) = value
            End Set
        End Property

        Public Property Definicion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.Definicion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Definicion2' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.Definicion2Column) = value
            End Set
        End Property

        Public Property UdsCompraArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.UdsCompraArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCompraArt' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.UdsCompraArtColumn) = value
            End Set
        End Property

        Public Property UPCArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.UPCArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPCArt' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.UPCArtColumn) = value
            End Set
        End Property

        Public Property PMCArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.PMCArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMCArt' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.PMCArtColumn) = value
            End Set
        End Property

        Public Property UdsVentaArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.UdsVentaArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsVentaArt' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.UdsVentaArtColumn) = value
            End Set
        End Property

        Public Property ImpVentaArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.ImpVentaArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVentaArt' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.ImpVentaArtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stock per article as supplied; nothing sums it into StockActualSubFam.
        ''' </summary>
        Public Property StockActualArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.StockActualArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockActualArt' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.StockActualArtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1 is read like any other nullable Decimal: DBNull throws StrongTypingException.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.D2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Temporada is a String here, stored per article with no check against any other table.
        ''' </summary>
        Public Property Temporada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDos.TemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada' in table 'DtArticulosDos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDos.TemporadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Subfamily row matching this row's Marca and Linea, or Nothing when either is DBNull or
        ''' no row matches. Assigning a subfamily writes both values into this row.
        ''' </summary>
        Public Property DtSubFamiliaDosRow() As DtSubFamiliaDosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DtSubFamiliaDos_DtArticulosDos")),DtSubFamiliaDosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DtSubFamiliaDos_DtArticulosDos"))
            End Set
        End Property

        ''' <summary>
        ''' SetMarcaNull or SetLineaNull unlinks the article from its subfamily without removing it
        ''' from the table.
        ''' </summary>
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.MarcaColumn)
        End Function

        Public Sub SetMarcaNull()
            Me(Me.tableDtArticulosDos.MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDtArticulosDos.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.SubFamiliaColumn)
        End Function

        Public Sub SetSubFamiliaNull()
            Me(Me.tableDtArticulosDos.SubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.SubLineaColumn)
        End Function

        Public Sub SetSubLineaNull()
            Me(Me.tableDtArticulosDos.SubLineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtArticulosDos.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtArticulosDos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDefinicion1Null() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.Definicion1Column)
        End Function

        Public Sub SetDefinicion1Null()
            Me(Me.tableDtArticulosDos.Definicion1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDefinicion2Null() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.Definicion2Column)
        End Function

        Public Sub SetDefinicion2Null()
            Me(Me.tableDtArticulosDos.Definicion2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCompraArtNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.UdsCompraArtColumn)
        End Function

        Public Sub SetUdsCompraArtNull()
            Me(Me.tableDtArticulosDos.UdsCompraArtColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCArtNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.UPCArtColumn)
        End Function

        Public Sub SetUPCArtNull()
            Me(Me.tableDtArticulosDos.UPCArtColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCArtNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.PMCArtColumn)
        End Function

        Public Sub SetPMCArtNull()
            Me(Me.tableDtArticulosDos.PMCArtColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsVentaArtNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.UdsVentaArtColumn)
        End Function

        Public Sub SetUdsVentaArtNull()
            Me(Me.tableDtArticulosDos.UdsVentaArtColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVentaArtNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.ImpVentaArtColumn)
        End Function

        Public Sub SetImpVentaArtNull()
            Me(Me.tableDtArticulosDos.ImpVentaArtColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockActualArtNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.StockActualArtColumn)
        End Function

        Public Sub SetStockActualArtNull()
            Me(Me.tableDtArticulosDos.StockActualArtColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when D1 is DBNull for this article.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tableDtArticulosDos.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableDtArticulosDos.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemporadaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosDos.TemporadaColumn)
        End Function

        Public Sub SetTemporadaNull()
            Me(Me.tableDtArticulosDos.TemporadaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Immutable event data for the DtArticulosDos events.
    ''' </summary>
    Public Class DtArticulosDosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtArticulosDosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtArticulosDosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtArticulosDosRow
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
    ''' Signature of the four typed DtMarcaTres row events.
    ''' </summary>
    Public Delegate Sub DtMarcaTresRowChangeEventHandler(ByVal sender As Object, ByVal e As DtMarcaTresRowChangeEvent)

    Partial Public Class DtMarcaTresDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtMarcaTresRow)

        ''' <summary>
        ''' Marca is the primary key. The columns match DtMarca1 except that the units and amount
        ''' sold are replaced by ImpTemporadaMarca and ImpFueraTemporadaMarca.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnImpTemporadaMarca As Global.System.Data.DataColumn

        Private columnImpFueraTemporadaMarca As Global.System.Data.DataColumn

        Private columnUPC_Marca As Global.System.Data.DataColumn

        Private columnPMC_Marca As Global.System.Data.DataColumn

        Private columnPorcenBenefUPC_Marca As Global.System.Data.DataColumn

        Private columnImpBenefUPC_Marca As Global.System.Data.DataColumn

        Private columnPorcenBenefPMC_Marca As Global.System.Data.DataColumn

        Private columnImpBenefPMC_Marca As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtMarcaTres table with ten columns and the primary key on Marca.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtMarcaTres"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden CaseSensitive, Locale and Namespace
        ''' from a plain table that belongs to a dataset.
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
        ''' Key column, and parent side of DtMarcaTres_DtSubFamiliaTres.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' The two amount columns are separate Decimal fields; the table stores no total of them.
        ''' </summary>
        Public ReadOnly Property ImpTemporadaMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTemporadaMarca
            End Get
        End Property

        Public ReadOnly Property ImpFueraTemporadaMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpFueraTemporadaMarca
            End Get
        End Property

        Public ReadOnly Property UPC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Marca
            End Get
        End Property

        Public ReadOnly Property PMC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Marca
            End Get
        End Property

        Public ReadOnly Property PorcenBenefUPC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefUPC_Marca
            End Get
        End Property

        Public ReadOnly Property ImpBenefUPC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefUPC_Marca
            End Get
        End Property

        Public ReadOnly Property PorcenBenefPMC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefPMC_Marca
            End Get
        End Property

        Public ReadOnly Property ImpBenefPMC_MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefPMC_Marca
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtMarcaTresRow
            Get
                Return CType(Me.Rows(index),DtMarcaTresRow)
            End Get
        End Property

        Public Event DtMarcaTresRowChanging As DtMarcaTresRowChangeEventHandler

        Public Event DtMarcaTresRowChanged As DtMarcaTresRowChangeEventHandler

        Public Event DtMarcaTresRowDeleting As DtMarcaTresRowChangeEventHandler

        Public Event DtMarcaTresRowDeleted As DtMarcaTresRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row whose Marca is set and new to the table.
        ''' </summary>
        Public Overloads Sub AddDtMarcaTresRow(ByVal row As DtMarcaTresRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a brand row from ten positional values, with the Temporada amount third
        ''' and the FueraTemporada amount fourth. A repeated Marca makes Rows.Add throw
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Function AddDtMarcaTresRow(ByVal Marca As Decimal, ByVal Descripcion As String, ByVal ImpTemporadaMarca As Decimal, ByVal ImpFueraTemporadaMarca As Decimal, ByVal UPC_Marca As Decimal, ByVal PMC_Marca As Decimal, ByVal PorcenBenefUPC_Marca As Decimal, ByVal ImpBenefUPC_Marca As Decimal, ByVal PorcenBenefPMC_Marca As Decimal, ByVal ImpBenefPMC_Marca As Decimal) As DtMarcaTresRow
            Dim rowDtMarcaTresRow As DtMarcaTresRow = CType(Me.NewRow,DtMarcaTresRow)
            Dim columnValuesArray() As Object = New Object() {Marca, Descripcion, ImpTemporadaMarca, ImpFueraTemporadaMarca, UPC_Marca, PMC_Marca, PorcenBenefUPC_Marca, ImpBenefUPC_Marca, PorcenBenefPMC_Marca, ImpBenefPMC_Marca}
            rowDtMarcaTresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtMarcaTresRow)
            Return rowDtMarcaTresRow
        End Function

        ''' <summary>
        ''' Primary-key lookup returning Nothing for an unknown brand; FindByMarca(2) on a table
        ''' holding brands 2 and 5 returns the first row.
        ''' </summary>
        Public Function FindByMarca(ByVal Marca As Decimal) As DtMarcaTresRow
            Return CType(Me.Rows.Find(New Object() {Marca}),DtMarcaTresRow)
        End Function

        ''' <summary>
        ''' Clone copies the columns and key and rebinds the fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtMarcaTresDataTable = CType(MyBase.Clone,DtMarcaTresDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base cloning a DtMarcaTresDataTable instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtMarcaTresDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the ten column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnImpTemporadaMarca = MyBase.Columns("ImpTemporadaMarca")
            Me.columnImpFueraTemporadaMarca = MyBase.Columns("ImpFueraTemporadaMarca")
            Me.columnUPC_Marca = MyBase.Columns("UPC_Marca")
            Me.columnPMC_Marca = MyBase.Columns("PMC_Marca")
            Me.columnPorcenBenefUPC_Marca = MyBase.Columns("PorcenBenefUPC_Marca")
            Me.columnImpBenefUPC_Marca = MyBase.Columns("ImpBenefUPC_Marca")
            Me.columnPorcenBenefPMC_Marca = MyBase.Columns("PorcenBenefPMC_Marca")
            Me.columnImpBenefPMC_Marca = MyBase.Columns("ImpBenefPMC_Marca")
        End Sub

        ''' <summary>
        ''' Creates ten columns and then the primary key on Marca.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnImpTemporadaMarca = New Global.System.Data.DataColumn("ImpTemporadaMarca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTemporadaMarca)
            Me.columnImpFueraTemporadaMarca = New Global.System.Data.DataColumn("ImpFueraTemporadaMarca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpFueraTemporadaMarca)
            Me.columnUPC_Marca = New Global.System.Data.DataColumn("UPC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Marca)
            Me.columnPMC_Marca = New Global.System.Data.DataColumn("PMC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Marca)
            Me.columnPorcenBenefUPC_Marca = New Global.System.Data.DataColumn("PorcenBenefUPC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefUPC_Marca)
            Me.columnImpBenefUPC_Marca = New Global.System.Data.DataColumn("ImpBenefUPC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefUPC_Marca)
            Me.columnPorcenBenefPMC_Marca = New Global.System.Data.DataColumn("PorcenBenefPMC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefPMC_Marca)
            Me.columnImpBenefPMC_Marca = New Global.System.Data.DataColumn("ImpBenefPMC_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefPMC_Marca)
            ' True makes Marca the primary key used by FindByMarca.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMarca}, true))
            ' Rejects a brand row without Marca.
            Me.columnMarca.AllowDBNull = false
            ' Single-column uniqueness, matching Constraint1.
            Me.columnMarca.Unique = true
        End Sub

        ''' <summary>
        ''' Detached row with every column DBNull; set Marca before adding it.
        ''' </summary>
        Public Function NewDtMarcaTresRow() As DtMarcaTresRow
            Return CType(Me.NewRow,DtMarcaTresRow)
        End Function

        ''' <summary>
        ''' Produces DtMarcaTresRow instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtMarcaTresRow(builder)
        End Function

        ''' <summary>
        ''' Row class used for this table's row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtMarcaTresRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtMarcaTresRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtMarcaTresRowChanged(Me, New DtMarcaTresRowChangeEvent(CType(e.Row,DtMarcaTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event after the untyped one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtMarcaTresRowChanging(Me, New DtMarcaTresRowChangeEvent(CType(e.Row,DtMarcaTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtMarcaTresRowDeleted(Me, New DtMarcaTresRowChangeEvent(CType(e.Row,DtMarcaTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtMarcaTresRowDeleting(Me, New DtMarcaTresRowChangeEvent(CType(e.Row,DtMarcaTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the brand outright; its DtSubFamiliaTres rows remain, with no parent.
        ''' </summary>
        Public Sub RemoveDtMarcaTresRow(ByVal row As DtMarcaTresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtMarcaTresRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtMarcaTres table, cached for column access.
        ''' </summary>
        Private tableDtMarcaTres As DtMarcaTresDataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtMarcaTres = CType(Me.Table,DtMarcaTresDataTable)
        End Sub

        ''' <summary>
        ''' Key column read without Try; an unset Marca on a detached row throws a plain
        ''' InvalidCastException.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Return CType(Me(Me.tableDtMarcaTres.MarcaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtMarcaTres.MarcaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Amount stored as supplied; a DBNull value throws StrongTypingException.
        ''' </summary>
        Public Property ImpTemporadaMarca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.ImpTemporadaMarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpTemporadaMarca' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.ImpTemporadaMarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second amount column, read and written independently of ImpTemporadaMarca.
        ''' </summary>
        Public Property ImpFueraTemporadaMarca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.ImpFueraTemporadaMarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpFueraTemporadaMarca' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.ImpFueraTemporadaMarcaColumn) = value
            End Set
        End Property

        Public Property UPC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.UPC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Marca' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.UPC_MarcaColumn) = value
            End Set
        End Property

        Public Property PMC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.PMC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Marca' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.PMC_MarcaColumn) = value
            End Set
        End Property

        Public Property PorcenBenefUPC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.PorcenBenefUPC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefUPC_Marca' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.PorcenBenefUPC_MarcaColumn) = value
            End Set
        End Property

        Public Property ImpBenefUPC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.ImpBenefUPC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefUPC_Marca' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.ImpBenefUPC_MarcaColumn) = value
            End Set
        End Property

        Public Property PorcenBenefPMC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.PorcenBenefPMC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefPMC_Marca' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.PorcenBenefPMC_MarcaColumn) = value
            End Set
        End Property

        Public Property ImpBenefPMC_Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMarcaTres.ImpBenefPMC_MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefPMC_Marca' in table 'DtMarcaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMarcaTres.ImpBenefPMC_MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No IsMarcaNull pair exists, because the key column rejects DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtMarcaTres.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Temporada amount was not filled in for this brand.
        ''' </summary>
        Public Function IsImpTemporadaMarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.ImpTemporadaMarcaColumn)
        End Function

        Public Sub SetImpTemporadaMarcaNull()
            Me(Me.tableDtMarcaTres.ImpTemporadaMarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpFueraTemporadaMarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.ImpFueraTemporadaMarcaColumn)
        End Function

        Public Sub SetImpFueraTemporadaMarcaNull()
            Me(Me.tableDtMarcaTres.ImpFueraTemporadaMarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.UPC_MarcaColumn)
        End Function

        Public Sub SetUPC_MarcaNull()
            Me(Me.tableDtMarcaTres.UPC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.PMC_MarcaColumn)
        End Function

        Public Sub SetPMC_MarcaNull()
            Me(Me.tableDtMarcaTres.PMC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefUPC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.PorcenBenefUPC_MarcaColumn)
        End Function

        Public Sub SetPorcenBenefUPC_MarcaNull()
            Me(Me.tableDtMarcaTres.PorcenBenefUPC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefUPC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.ImpBenefUPC_MarcaColumn)
        End Function

        Public Sub SetImpBenefUPC_MarcaNull()
            Me(Me.tableDtMarcaTres.ImpBenefUPC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefPMC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.PorcenBenefPMC_MarcaColumn)
        End Function

        Public Sub SetPorcenBenefPMC_MarcaNull()
            Me(Me.tableDtMarcaTres.PorcenBenefPMC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefPMC_MarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtMarcaTres.ImpBenefPMC_MarcaColumn)
        End Function

        Public Sub SetImpBenefPMC_MarcaNull()
            Me(Me.tableDtMarcaTres.ImpBenefPMC_MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the DtSubFamiliaTres rows with this brand's Marca, or a zero-length array when
        ''' the relation DtMarcaTres_DtSubFamiliaTres is missing.
        ''' </summary>
        Public Function GetDtSubFamiliaTresRows() As DtSubFamiliaTresRow()
            If (Me.Table.ChildRelations("DtMarcaTres_DtSubFamiliaTres") Is Nothing) Then
                Return New DtSubFamiliaTresRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DtMarcaTres_DtSubFamiliaTres")),DtSubFamiliaTresRow())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Immutable event data for the DtMarcaTres events.
    ''' </summary>
    Public Class DtMarcaTresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtMarcaTresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtMarcaTresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtMarcaTresRow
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
    ''' Signature of the four typed DtSubFamiliaTres row events.
    ''' </summary>
    Public Delegate Sub DtSubFamiliaTresRowChangeEventHandler(ByVal sender As Object, ByVal e As DtSubFamiliaTresRowChangeEvent)

    Partial Public Class DtSubFamiliaTresDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSubFamiliaTresRow)

        ''' <summary>
        ''' Primary key (Marca, Linea), as in the other subfamily tables. The amount columns are
        ''' split into ImpTemporadaSubFam and ImpFueraTemporadaSubFam.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSubFamilia As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnImpTemporadaSubFam As Global.System.Data.DataColumn

        Private columnImpFueraTemporadaSubFam As Global.System.Data.DataColumn

        Private columnUPC_SubFam As Global.System.Data.DataColumn

        Private columnPMC_SubFam As Global.System.Data.DataColumn

        Private columnPorcenBenefUPC_SubFam As Global.System.Data.DataColumn

        Private columnImpBenefUPC_SubFam As Global.System.Data.DataColumn

        Private columnPorcenBenefPMC_SubFam As Global.System.Data.DataColumn

        Private columnImpBenefPMC_SubFam As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtSubFamiliaTres table with twelve columns and the composite primary
        ''' key.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtSubFamiliaTres"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden CaseSensitive, Locale and Namespace
        ''' from a plain table that belongs to a dataset.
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
        ''' Key column and child side of DtMarcaTres_DtSubFamiliaTres.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        ''' <summary>
        ''' Second key column; with Marca it forms the parent side of
        ''' DtSubFamiliaTres_DtArticulos11.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamilia
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ImpTemporadaSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTemporadaSubFam
            End Get
        End Property

        Public ReadOnly Property ImpFueraTemporadaSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpFueraTemporadaSubFam
            End Get
        End Property

        Public ReadOnly Property UPC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_SubFam
            End Get
        End Property

        Public ReadOnly Property PMC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_SubFam
            End Get
        End Property

        Public ReadOnly Property PorcenBenefUPC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefUPC_SubFam
            End Get
        End Property

        Public ReadOnly Property ImpBenefUPC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefUPC_SubFam
            End Get
        End Property

        Public ReadOnly Property PorcenBenefPMC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefPMC_SubFam
            End Get
        End Property

        Public ReadOnly Property ImpBenefPMC_SubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefPMC_SubFam
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtSubFamiliaTresRow
            Get
                Return CType(Me.Rows(index),DtSubFamiliaTresRow)
            End Get
        End Property

        Public Event DtSubFamiliaTresRowChanging As DtSubFamiliaTresRowChangeEventHandler

        Public Event DtSubFamiliaTresRowChanged As DtSubFamiliaTresRowChangeEventHandler

        Public Event DtSubFamiliaTresRowDeleting As DtSubFamiliaTresRowChangeEventHandler

        Public Event DtSubFamiliaTresRowDeleted As DtSubFamiliaTresRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row whose (Marca, Linea) pair is set and new to the table.
        ''' </summary>
        Public Overloads Sub AddDtSubFamiliaTresRow(ByVal row As DtSubFamiliaTresRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a subfamily row from twelve positional values: Marca, Linea, SubFamilia,
        ''' Descripcion, the two split amounts, then UPC, PMC and the four profit figures. A
        ''' repeated pair throws ConstraintException.
        ''' </summary>
        Public Overloads Function AddDtSubFamiliaTresRow(ByVal Marca As Decimal, ByVal Linea As Decimal, ByVal SubFamilia As Decimal, ByVal Descripcion As String, ByVal ImpTemporadaSubFam As Decimal, ByVal ImpFueraTemporadaSubFam As Decimal, ByVal UPC_SubFam As Decimal, ByVal PMC_SubFam As Decimal, ByVal PorcenBenefUPC_SubFam As Decimal, ByVal ImpBenefUPC_SubFam As Decimal, ByVal PorcenBenefPMC_SubFam As Decimal, ByVal ImpBenefPMC_SubFam As Decimal) As DtSubFamiliaTresRow
            Dim rowDtSubFamiliaTresRow As DtSubFamiliaTresRow = CType(Me.NewRow,DtSubFamiliaTresRow)
            Dim columnValuesArray() As Object = New Object() {Marca, Linea, SubFamilia, Descripcion, ImpTemporadaSubFam, ImpFueraTemporadaSubFam, UPC_SubFam, PMC_SubFam, PorcenBenefUPC_SubFam, ImpBenefUPC_SubFam, PorcenBenefPMC_SubFam, ImpBenefPMC_SubFam}
            rowDtSubFamiliaTresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtSubFamiliaTresRow)
            Return rowDtSubFamiliaTresRow
        End Function

        ''' <summary>
        ''' Composite-key lookup in Marca, Linea order; FindByMarcaLinea(2, 40) returns Nothing when
        ''' only (2, 41) exists.
        ''' </summary>
        Public Function FindByMarcaLinea(ByVal Marca As Decimal, ByVal Linea As Decimal) As DtSubFamiliaTresRow
            Return CType(Me.Rows.Find(New Object() {Marca, Linea}),DtSubFamiliaTresRow)
        End Function

        ''' <summary>
        ''' Clone copies the columns and composite key and rebinds the fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSubFamiliaTresDataTable = CType(MyBase.Clone,DtSubFamiliaTresDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base cloning a DtSubFamiliaTresDataTable instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSubFamiliaTresDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the twelve column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubFamilia = MyBase.Columns("SubFamilia")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnImpTemporadaSubFam = MyBase.Columns("ImpTemporadaSubFam")
            Me.columnImpFueraTemporadaSubFam = MyBase.Columns("ImpFueraTemporadaSubFam")
            Me.columnUPC_SubFam = MyBase.Columns("UPC_SubFam")
            Me.columnPMC_SubFam = MyBase.Columns("PMC_SubFam")
            Me.columnPorcenBenefUPC_SubFam = MyBase.Columns("PorcenBenefUPC_SubFam")
            Me.columnImpBenefUPC_SubFam = MyBase.Columns("ImpBenefUPC_SubFam")
            Me.columnPorcenBenefPMC_SubFam = MyBase.Columns("PorcenBenefPMC_SubFam")
            Me.columnImpBenefPMC_SubFam = MyBase.Columns("ImpBenefPMC_SubFam")
        End Sub

        ''' <summary>
        ''' Creates twelve columns and then the key over Marca and Linea.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubFamilia = New Global.System.Data.DataColumn("SubFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamilia)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnImpTemporadaSubFam = New Global.System.Data.DataColumn("ImpTemporadaSubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTemporadaSubFam)
            Me.columnImpFueraTemporadaSubFam = New Global.System.Data.DataColumn("ImpFueraTemporadaSubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpFueraTemporadaSubFam)
            Me.columnUPC_SubFam = New Global.System.Data.DataColumn("UPC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_SubFam)
            Me.columnPMC_SubFam = New Global.System.Data.DataColumn("PMC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_SubFam)
            Me.columnPorcenBenefUPC_SubFam = New Global.System.Data.DataColumn("PorcenBenefUPC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefUPC_SubFam)
            Me.columnImpBenefUPC_SubFam = New Global.System.Data.DataColumn("ImpBenefUPC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefUPC_SubFam)
            Me.columnPorcenBenefPMC_SubFam = New Global.System.Data.DataColumn("PorcenBenefPMC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefPMC_SubFam)
            Me.columnImpBenefPMC_SubFam = New Global.System.Data.DataColumn("ImpBenefPMC_SubFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefPMC_SubFam)
            ' Composite primary key: Marca 2 may appear with Linea 40 and with Linea 41, but (2,
            ' 40) only once.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMarca, Me.columnLinea}, true))
            ' Both key columns reject DBNull; neither is unique alone.
            Me.columnMarca.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Detached row with every column DBNull; Marca and Linea must be set before adding.
        ''' </summary>
        Public Function NewDtSubFamiliaTresRow() As DtSubFamiliaTresRow
            Return CType(Me.NewRow,DtSubFamiliaTresRow)
        End Function

        ''' <summary>
        ''' Produces DtSubFamiliaTresRow instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSubFamiliaTresRow(builder)
        End Function

        ''' <summary>
        ''' Row class for the arrays returned by DtMarcaTresRow.GetDtSubFamiliaTresRows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSubFamiliaTresRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtSubFamiliaTresRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSubFamiliaTresRowChanged(Me, New DtSubFamiliaTresRowChangeEvent(CType(e.Row,DtSubFamiliaTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event after the untyped one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSubFamiliaTresRowChanging(Me, New DtSubFamiliaTresRowChangeEvent(CType(e.Row,DtSubFamiliaTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSubFamiliaTresRowDeleted(Me, New DtSubFamiliaTresRowChangeEvent(CType(e.Row,DtSubFamiliaTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSubFamiliaTresRowDeleting(Me, New DtSubFamiliaTresRowChangeEvent(CType(e.Row,DtSubFamiliaTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the subfamily outright; its DtArticulosTres rows remain, with no parent.
        ''' </summary>
        Public Sub RemoveDtSubFamiliaTresRow(ByVal row As DtSubFamiliaTresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSubFamiliaTresRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtSubFamiliaTres table, cached for column access.
        ''' </summary>
        Private tableDtSubFamiliaTres As DtSubFamiliaTresDataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSubFamiliaTres = CType(Me.Table,DtSubFamiliaTresDataTable)
        End Sub

        ''' <summary>
        ''' Key column read without Try, since it rejects DBNull in the table.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Return CType(Me(Me.tableDtSubFamiliaTres.MarcaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.MarcaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second key column, read without Try for the same reason.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableDtSubFamiliaTres.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubFamilia is outside the key and may be DBNull.
        ''' </summary>
        Public Property SubFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.SubFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubFamilia' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.SubFamiliaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Temporada amount for the subfamily, stored as supplied and not summed from the articles.
        ''' </summary>
        Public Property ImpTemporadaSubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.ImpTemporadaSubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpTemporadaSubFam' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.ImpTemporadaSubFamColumn) = value
            End Set
        End Property

        Public Property ImpFueraTemporadaSubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.ImpFueraTemporadaSubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpFueraTemporadaSubFam' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.ImpFueraTemporadaSubFamColumn) = value
            End Set
        End Property

        Public Property UPC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.UPC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_SubFam' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.UPC_SubFamColumn) = value
            End Set
        End Property

        Public Property PMC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.PMC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_SubFam' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.PMC_SubFamColumn) = value
            End Set
        End Property

        Public Property PorcenBenefUPC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.PorcenBenefUPC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefUPC_SubFam' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.PorcenBenefUPC_SubFamColumn) = value
            End Set
        End Property

        Public Property ImpBenefUPC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.ImpBenefUPC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefUPC_SubFam' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.ImpBenefUPC_SubFamColumn) = value
            End Set
        End Property

        Public Property PorcenBenefPMC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.PorcenBenefPMC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefPMC_SubFam' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.PorcenBenefPMC_SubFamColumn) = value
            End Set
        End Property

        Public Property ImpBenefPMC_SubFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubFamiliaTres.ImpBenefPMC_SubFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefPMC_SubFam' in table 'DtSubFamiliaTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubFamiliaTres.ImpBenefPMC_SubFamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Brand row with the same Marca, or Nothing. Assigning one rewrites this row's Marca,
        ''' which is part of the primary key.
        ''' </summary>
        Public Property DtMarcaTresRow() As DtMarcaTresRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DtMarcaTres_DtSubFamiliaTres")),DtMarcaTresRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DtMarcaTres_DtSubFamiliaTres"))
            End Set
        End Property

        ''' <summary>
        ''' Null helpers exist only for non-key columns.
        ''' </summary>
        Public Function IsSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.SubFamiliaColumn)
        End Function

        Public Sub SetSubFamiliaNull()
            Me(Me.tableDtSubFamiliaTres.SubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtSubFamiliaTres.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpTemporadaSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.ImpTemporadaSubFamColumn)
        End Function

        Public Sub SetImpTemporadaSubFamNull()
            Me(Me.tableDtSubFamiliaTres.ImpTemporadaSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpFueraTemporadaSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.ImpFueraTemporadaSubFamColumn)
        End Function

        Public Sub SetImpFueraTemporadaSubFamNull()
            Me(Me.tableDtSubFamiliaTres.ImpFueraTemporadaSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.UPC_SubFamColumn)
        End Function

        Public Sub SetUPC_SubFamNull()
            Me(Me.tableDtSubFamiliaTres.UPC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.PMC_SubFamColumn)
        End Function

        Public Sub SetPMC_SubFamNull()
            Me(Me.tableDtSubFamiliaTres.PMC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefUPC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.PorcenBenefUPC_SubFamColumn)
        End Function

        Public Sub SetPorcenBenefUPC_SubFamNull()
            Me(Me.tableDtSubFamiliaTres.PorcenBenefUPC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefUPC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.ImpBenefUPC_SubFamColumn)
        End Function

        Public Sub SetImpBenefUPC_SubFamNull()
            Me(Me.tableDtSubFamiliaTres.ImpBenefUPC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefPMC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.PorcenBenefPMC_SubFamColumn)
        End Function

        Public Sub SetPorcenBenefPMC_SubFamNull()
            Me(Me.tableDtSubFamiliaTres.PorcenBenefPMC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefPMC_SubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtSubFamiliaTres.ImpBenefPMC_SubFamColumn)
        End Function

        Public Sub SetImpBenefPMC_SubFamNull()
            Me(Me.tableDtSubFamiliaTres.ImpBenefPMC_SubFamColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the articles matching this row's Marca and Linea through the relation named
        ''' DtSubFamiliaTres_DtArticulos11. A zero-length array is returned if no relation of that
        ''' name is registered.
        ''' </summary>
        Public Function GetDtArticulosTresRows() As DtArticulosTresRow()
            If (Me.Table.ChildRelations("DtSubFamiliaTres_DtArticulos11") Is Nothing) Then
                Return New DtArticulosTresRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DtSubFamiliaTres_DtArticulos11")),DtArticulosTresRow())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Immutable event data for the DtSubFamiliaTres events.
    ''' </summary>
    Public Class DtSubFamiliaTresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtSubFamiliaTresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtSubFamiliaTresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtSubFamiliaTresRow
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
    ''' Signature of the four typed DtArticulosTres row events.
    ''' </summary>
    Public Delegate Sub DtArticulosTresRowChangeEventHandler(ByVal sender As Object, ByVal e As DtArticulosTresRowChangeEvent)

    Partial Public Class DtArticulosTresDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtArticulosTresRow)

        ''' <summary>
        ''' No key: Marca and Linea accept DBNull and duplicates and are the only columns the parent
        ''' relation compares. The fourteen columns follow DtArticulos1 with the sales columns split
        ''' into ImpTemporadaArticulo and ImpFueraTemporadaArticulo.
        ''' </summary>
        Private columnMarca As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSubFamilia As Global.System.Data.DataColumn

        Private columnSubLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnImpTemporadaArticulo As Global.System.Data.DataColumn

        Private columnImpFueraTemporadaArticulo As Global.System.Data.DataColumn

        Private columnUPC_Articulo As Global.System.Data.DataColumn

        Private columnPMC_Articulo As Global.System.Data.DataColumn

        Private columnPorcenBenefUPC_Articulo As Global.System.Data.DataColumn

        Private columnImpBenefUPC_Articulo As Global.System.Data.DataColumn

        Private columnPorcenBenefPMC_Articulo As Global.System.Data.DataColumn

        Private columnImpBenefPMC_Articulo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the empty DtArticulosTres table with its fourteen columns and no constraints.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DtArticulosTres"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden CaseSensitive, Locale and Namespace
        ''' from a plain table that belongs to a dataset.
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
        ''' Child-side column of DtSubFamiliaTres_DtArticulos11; DBNull here leaves the row without
        ''' a subfamily.
        ''' </summary>
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamilia
            End Get
        End Property

        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ImpTemporadaArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTemporadaArticulo
            End Get
        End Property

        Public ReadOnly Property ImpFueraTemporadaArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpFueraTemporadaArticulo
            End Get
        End Property

        Public ReadOnly Property UPC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Articulo
            End Get
        End Property

        Public ReadOnly Property PMC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Articulo
            End Get
        End Property

        Public ReadOnly Property PorcenBenefUPC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefUPC_Articulo
            End Get
        End Property

        Public ReadOnly Property ImpBenefUPC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefUPC_Articulo
            End Get
        End Property

        Public ReadOnly Property PorcenBenefPMC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenBenefPMC_Articulo
            End Get
        End Property

        Public ReadOnly Property ImpBenefPMC_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBenefPMC_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtArticulosTresRow
            Get
                Return CType(Me.Rows(index),DtArticulosTresRow)
            End Get
        End Property

        Public Event DtArticulosTresRowChanging As DtArticulosTresRowChangeEventHandler

        Public Event DtArticulosTresRowChanged As DtArticulosTresRowChangeEventHandler

        Public Event DtArticulosTresRowDeleting As DtArticulosTresRowChangeEventHandler

        Public Event DtArticulosTresRowDeleted As DtArticulosTresRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared article row; no key is checked.
        ''' </summary>
        Public Overloads Sub AddDtArticulosTresRow(ByVal row As DtArticulosTresRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds an article row from fourteen positional values in InitClass order, with
        ''' the Temporada amount at position 7 and the FueraTemporada amount at position 8.
        ''' </summary>
        Public Overloads Function AddDtArticulosTresRow(ByVal Marca As Decimal, ByVal Linea As Decimal, ByVal SubFamilia As Decimal, ByVal SubLinea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal ImpTemporadaArticulo As Decimal, ByVal ImpFueraTemporadaArticulo As Decimal, ByVal UPC_Articulo As Decimal, ByVal PMC_Articulo As Decimal, ByVal PorcenBenefUPC_Articulo As Decimal, ByVal ImpBenefUPC_Articulo As Decimal, ByVal PorcenBenefPMC_Articulo As Decimal, ByVal ImpBenefPMC_Articulo As Decimal) As DtArticulosTresRow
            Dim rowDtArticulosTresRow As DtArticulosTresRow = CType(Me.NewRow,DtArticulosTresRow)
            Dim columnValuesArray() As Object = New Object() {Marca, Linea, SubFamilia, SubLinea, Articulo, Descripcion, ImpTemporadaArticulo, ImpFueraTemporadaArticulo, UPC_Articulo, PMC_Articulo, PorcenBenefUPC_Articulo, ImpBenefUPC_Articulo, PorcenBenefPMC_Articulo, ImpBenefPMC_Articulo}
            rowDtArticulosTresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtArticulosTresRow)
            Return rowDtArticulosTresRow
        End Function

        ''' <summary>
        ''' Clone copies the fourteen columns and rebinds the fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtArticulosTresDataTable = CType(MyBase.Clone,DtArticulosTresDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base cloning a DtArticulosTresDataTable instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtArticulosTresDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the fourteen column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubFamilia = MyBase.Columns("SubFamilia")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnImpTemporadaArticulo = MyBase.Columns("ImpTemporadaArticulo")
            Me.columnImpFueraTemporadaArticulo = MyBase.Columns("ImpFueraTemporadaArticulo")
            Me.columnUPC_Articulo = MyBase.Columns("UPC_Articulo")
            Me.columnPMC_Articulo = MyBase.Columns("PMC_Articulo")
            Me.columnPorcenBenefUPC_Articulo = MyBase.Columns("PorcenBenefUPC_Articulo")
            Me.columnImpBenefUPC_Articulo = MyBase.Columns("ImpBenefUPC_Articulo")
            Me.columnPorcenBenefPMC_Articulo = MyBase.Columns("PorcenBenefPMC_Articulo")
            Me.columnImpBenefPMC_Articulo = MyBase.Columns("ImpBenefPMC_Articulo")
        End Sub

        ''' <summary>
        ''' Creates fourteen columns with default settings and no constraint, so the same article
        ''' may appear in several rows.
        ''' </summary>
        Private Sub InitClass()
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubFamilia = New Global.System.Data.DataColumn("SubFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamilia)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnImpTemporadaArticulo = New Global.System.Data.DataColumn("ImpTemporadaArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTemporadaArticulo)
            Me.columnImpFueraTemporadaArticulo = New Global.System.Data.DataColumn("ImpFueraTemporadaArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpFueraTemporadaArticulo)
            Me.columnUPC_Articulo = New Global.System.Data.DataColumn("UPC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Articulo)
            Me.columnPMC_Articulo = New Global.System.Data.DataColumn("PMC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Articulo)
            Me.columnPorcenBenefUPC_Articulo = New Global.System.Data.DataColumn("PorcenBenefUPC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefUPC_Articulo)
            Me.columnImpBenefUPC_Articulo = New Global.System.Data.DataColumn("ImpBenefUPC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefUPC_Articulo)
            Me.columnPorcenBenefPMC_Articulo = New Global.System.Data.DataColumn("PorcenBenefPMC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenBenefPMC_Articulo)
            Me.columnImpBenefPMC_Articulo = New Global.System.Data.DataColumn("ImpBenefPMC_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBenefPMC_Articulo)
        End Sub

        ''' <summary>
        ''' Detached row with every column DBNull; it has no parent until Marca and Linea are set.
        ''' </summary>
        Public Function NewDtArticulosTresRow() As DtArticulosTresRow
            Return CType(Me.NewRow,DtArticulosTresRow)
        End Function

        ''' <summary>
        ''' Produces DtArticulosTresRow instances for NewRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtArticulosTresRow(builder)
        End Function

        ''' <summary>
        ''' Row class for the arrays returned by DtSubFamiliaTresRow.GetDtArticulosTresRows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtArticulosTresRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged first, then DtArticulosTresRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtArticulosTresRowChanged(Me, New DtArticulosTresRowChangeEvent(CType(e.Row,DtArticulosTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed changing event after the untyped one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtArticulosTresRowChanging(Me, New DtArticulosTresRowChangeEvent(CType(e.Row,DtArticulosTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleted event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtArticulosTresRowDeleted(Me, New DtArticulosTresRowChangeEvent(CType(e.Row,DtArticulosTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed deleting event after the base one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtArticulosTresRowDeleting(Me, New DtArticulosTresRowChangeEvent(CType(e.Row,DtArticulosTresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the article row outright; its subfamily row is unaffected.
        ''' </summary>
        Public Sub RemoveDtArticulosTresRow(ByVal row As DtArticulosTresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtArticulosTresRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning DtArticulosTres table, cached for column access.
        ''' </summary>
        Private tableDtArticulosTres As DtArticulosTresDataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtArticulosTres = CType(Me.Table,DtArticulosTresDataTable)
        End Sub

        ''' <summary>
        ''' Marca may be DBNull here, so a failed cast is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Marca() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.MarcaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marca' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.MarcaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.LineaColumn) = value
            End Set
        End Property

        Public Property SubFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.SubFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubFamilia' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.SubFamiliaColumn) = value
            End Set
        End Property

        Public Property SubLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.SubLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLinea' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.SubLineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Temporada amount for the article as supplied; DBNull reads throw.
        ''' </summary>
        Public Property ImpTemporadaArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.ImpTemporadaArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpTemporadaArticulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.ImpTemporadaArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Second amount column, independent of ImpTemporadaArticulo.
        ''' </summary>
        Public Property ImpFueraTemporadaArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.ImpFueraTemporadaArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpFueraTemporadaArticulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.ImpFueraTemporadaArticuloColumn) = value
            End Set
        End Property

        Public Property UPC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.UPC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Articulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.UPC_ArticuloColumn) = value
            End Set
        End Property

        Public Property PMC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.PMC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Articulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.PMC_ArticuloColumn) = value
            End Set
        End Property

        Public Property PorcenBenefUPC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.PorcenBenefUPC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefUPC_Articulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.PorcenBenefUPC_ArticuloColumn) = value
            End Set
        End Property

        Public Property ImpBenefUPC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.ImpBenefUPC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefUPC_Articulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.ImpBenefUPC_ArticuloColumn) = value
            End Set
        End Property

        Public Property PorcenBenefPMC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.PorcenBenefPMC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenBenefPMC_Articulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.PorcenBenefPMC_ArticuloColumn) = value
            End Set
        End Property

        Public Property ImpBenefPMC_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosTres.ImpBenefPMC_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpBenefPMC_Articulo' in table 'DtArticulosTres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosTres.ImpBenefPMC_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Subfamily row matching this row's Marca and Linea through
        ''' DtSubFamiliaTres_DtArticulos11, or Nothing when either column is DBNull or no row
        ''' matches. Assigning a subfamily writes both values into this row.
        ''' </summary>
        Public Property DtSubFamiliaTresRow() As DtSubFamiliaTresRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DtSubFamiliaTres_DtArticulos11")),DtSubFamiliaTresRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DtSubFamiliaTres_DtArticulos11"))
            End Set
        End Property

        ''' <summary>
        ''' Setting Marca or Linea to DBNull unlinks the article without removing it from the table.
        ''' </summary>
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.MarcaColumn)
        End Function

        Public Sub SetMarcaNull()
            Me(Me.tableDtArticulosTres.MarcaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDtArticulosTres.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.SubFamiliaColumn)
        End Function

        Public Sub SetSubFamiliaNull()
            Me(Me.tableDtArticulosTres.SubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.SubLineaColumn)
        End Function

        Public Sub SetSubLineaNull()
            Me(Me.tableDtArticulosTres.SubLineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtArticulosTres.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtArticulosTres.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Temporada amount was not filled in for this article.
        ''' </summary>
        Public Function IsImpTemporadaArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.ImpTemporadaArticuloColumn)
        End Function

        Public Sub SetImpTemporadaArticuloNull()
            Me(Me.tableDtArticulosTres.ImpTemporadaArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpFueraTemporadaArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.ImpFueraTemporadaArticuloColumn)
        End Function

        Public Sub SetImpFueraTemporadaArticuloNull()
            Me(Me.tableDtArticulosTres.ImpFueraTemporadaArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.UPC_ArticuloColumn)
        End Function

        Public Sub SetUPC_ArticuloNull()
            Me(Me.tableDtArticulosTres.UPC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.PMC_ArticuloColumn)
        End Function

        Public Sub SetPMC_ArticuloNull()
            Me(Me.tableDtArticulosTres.PMC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefUPC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.PorcenBenefUPC_ArticuloColumn)
        End Function

        Public Sub SetPorcenBenefUPC_ArticuloNull()
            Me(Me.tableDtArticulosTres.PorcenBenefUPC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefUPC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.ImpBenefUPC_ArticuloColumn)
        End Function

        Public Sub SetImpBenefUPC_ArticuloNull()
            Me(Me.tableDtArticulosTres.ImpBenefUPC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenBenefPMC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.PorcenBenefPMC_ArticuloColumn)
        End Function

        Public Sub SetPorcenBenefPMC_ArticuloNull()
            Me(Me.tableDtArticulosTres.PorcenBenefPMC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpBenefPMC_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosTres.ImpBenefPMC_ArticuloColumn)
        End Function

        Public Sub SetImpBenefPMC_ArticuloNull()
            Me(Me.tableDtArticulosTres.ImpBenefPMC_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Immutable event data for the DtArticulosTres events, with the row and action fixed at
    ''' construction.
    ''' </summary>
    Public Class DtArticulosTresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtArticulosTresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtArticulosTresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtArticulosTresRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' What happened to the row, for example Add, Change, Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
